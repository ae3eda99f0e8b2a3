' Loads every test result (PruefErgebnisse) and every weighting row (PruefWichtungen) and builds a
' DataTable with one trait column for each weighting flagged as active, with a header row of
' weightings on top, then shows it in the grid. The integer flags set while the table is built
' later decide which grid columns are set up and which Excel columns are filled, so
' Pruefgruppe_laden must run before Excel_Ausgabe or printing. Double-clicking a grid row enables
' printing: that colony's Stockkarten row goes into BSVolkdaten and PrintPage draws a single
' assessment sheet with queen image, QR code and two trait tables. BSErgebnis is shared by all of
' this: it holds the full result list, is narrowed to one colony while the sheet is drawn, and is
' then given the full list back.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports excel = Microsoft.Office.Interop.Excel 

Public Class frmPruefgruppenDrucken

  ''' <summary>
  ''' Created in Load around DGV; FormClosing writes its settings to tablePruefDrucken.xml in its
  ''' base directory.
  ''' </summary>
  Private myDGVSettings As clsDGVSettings

  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' View over mDT that the grid is bound to; DGV_Sorted reads its Sort string to find which column
  ''' the grid sorted by.
  ''' </summary>
  Private WithEvents mDV As DataView
  ''' <summary>
  ''' Taken from the form's BindingContext for mDV, so setting its Position moves the grid's current
  ''' row.
  ''' </summary>
  Private WithEvents mCM As CurrencyManager
  ''' <summary>
  ''' Rebuilt in each run of Pruefgruppe_laden with ID, VolkID, gruppen, bienenstand, Beutenkennung,
  ''' plus one string column per active trait.
  ''' </summary>
  Private WithEvents mDT As DataTable

  ''' <summary>
  ''' DGV_Sorted uses entry 0 as the ID key and entry 1 as the VolkID key; if it is Nothing, the
  ''' lookup throws and the empty Catch there leaves the position unchanged.
  ''' </summary>
  Private mCurrentRow() As Object  ' saves the data in the current view

  Dim conn As OleDbConnection = New OleDbConnection(mCnnStr)
  ''' <summary>
  ''' One adapter field shared by every query method in the form; each query replaces the previous
  ''' adapter.
  ''' </summary>
  Dim la As OleDbDataAdapter = Nothing
  ''' <summary>
  ''' Trait flags start at 0 for each form instance and are only ever set to 1, and only at the
  ''' point where the matching column is added to mDT, so a flag of 1 means that the column exists.
  ''' </summary>
  Dim _sanftmut As Integer = 0, _schwarm As Integer = 0
  ' die Folgeparameter werden benötigt, um die Überschriften in die Pruefergebnis Liste einzufügen
  Dim _volksstaerke As Integer = 0, _wabenBelagert As Integer = 0, _wabenBrut As Integer = 0, _wabenSitz As Integer = 0, _wabenBau As Integer = 0, _wabenStetigkeit As Integer = 0, _wirrbau As Integer = 0
  Dim _vitalitaetBienen As Integer = 0, _vitalitaetBrut As Integer = 0, _winter As Integer = 0, _fruehjahr As Integer = 0, _fruchtbarkeit As Integer = 0, _pollen As Integer = 0
  Dim _propolis As Integer = 0, _wachs As Integer = 0, _varroa As Integer = 0, _honig As Integer = 0
  Dim e_color As Color
  ' für Drucken
  Dim KöFa As Color                         'Königinnen Zeichenfarbe
  Dim sf As New StringFormat                'Format fuer Text

  ''' <summary>
  ''' Order matters here: the grid is wrapped and styled, the form is placed beside
  ''' frmStockBeurteilung, then the data is loaded and the toolbar is prepared.
  ''' </summary>
  Private Sub frmPruefgruppenDrucken_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    myDGVSettings = New clsDGVSettings(Me.DGV)
    Call Form_in_Form_bringen(Me)
    Call DataGrid_einrichten(DGV, 25, 25)
    DGV.Font = New Font("calibri", 9, FontStyle.Bold)
    ' ###########################################################
    ' nimmt die Daten der StockBeurteilungsKarte 
    ' vertikal für den MDI Parent auf
    Me.Left = frmStockBeurteilung.Left
    Me.Width = frmStockBeurteilung.Width
    ' With Option Strict Off the Double quotient is converted to Integer by banker's rounding, so
    ' a height of 601 gives 300.5 and then 300.
    Me.Height = frmStockBeurteilung.Height / 2
    ' ###########################################################
    Call Pruefgruppe_laden()

    ' Stays off until a grid row is double-clicked (DGV_Click), because printing reads VolkID from
    ' the grid's current row.
    TSPrint.Enabled = False
    Call Set_Toolbar_Tooltipps()
    ' Drucken nach Excel nur möglich, wenn Excel installiert ist (.net office-dll's sind im Verzeichnis "office" zu finden)
    If OfficeAppInstalled(MSOfficeComponent.MSExcel) Then
      TSPrintExcel.Visible = True
      TSTrenner2.Visible = True
    Else
      TSPrintExcel.Visible = False
      TSTrenner2.Visible = False
    End If

  End Sub
  ''' <summary>
  ''' Each tooltip is ToolInfo followed by the translated term, a line feed and a space; the button
  ''' text is the bare term.
  ''' </summary>
  Private Sub Set_Toolbar_Tooltipps()

    TSPrint.ToolTipText = ToolInfo & GetTerm("print") & vbLf & " "
    TSPrint.Text = GetTerm("print")
    TSPrintExcel.ToolTipText = ToolInfo & GetTerm("excel") & vbLf & " "
    TSPrintExcel.Text = GetTerm("excel")
    TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
    TSHelp.Text = GetTerm("help")
    TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
    TSExit.Text = GetTerm("exit")
  End Sub


  ''' <summary>
  ''' Dispatches on the clicked item's Name, bound at run time under Option Strict Off; TSPrint is
  ''' not in the Handles list because TSPrint_Click handles it.
  ''' </summary>
  Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles TSHelp.Click, _
TSPrintExcel.Click, _
TSExit.Click

    ' Abfrage welches Tool wurde angeklickt
    Select Case sender.name
      Case "TSPrint"
        Call Excel_Ausgabe()
      Case "TSHelp"
        Call Hilfe_aufrufen()
      Case "TSPrintExcel"
        Call Excel_Ausgabe()
      Case "TSExit"
        ' Closing raises FormClosing, which saves the grid settings and disposes the form.
        Me.Close()
    End Select           ' Wall Select Case Objekt

  End Sub

  '_______________________________________________________________________
  'Die Prüfung Gruppen sind festgelegt und in PruefWichtungen definiert
  'Weiter oben wurde ein Sub erarbeitet, welches für die Ergebnisse
  'der Prüfung eine in Gruppen unterteilte Ergebnisliste erstellt
  'Hier wird diese Liste gefüllt.
  '_______________________________________________________________________
  Sub Pruefgruppe_laden()

    ' Counts result rows from 1 to nMax; whether it is odd or even picks plain or percent
    ' formatting for that row.
    Dim i As Integer
    ' Also used as the loop counter over the 19 weighting rows when the header row is filled.
    Dim myPosition As Integer

    ' holt die Daten der Wichtungen für Drucken und Erstellen der Gruppen
    Call PruefWichtungen_holen()
    ' hier werden die Prüfergebnise für den gesuchten Standort geholt
    SQL = "select * from PruefErgebnisse"
    ' Fill leaves a connection in the state it finds it, so the explicit Open must be paired with
    ' the Close in Finally; that way the connection is closed even if Fill throws.
    la = New OleDbDataAdapter(SQL, mCnn)
    mCnn.Open()
    Dim ds As New DataSet
    Try
      la.Fill(ds, "PruefErgebnisse")
    Finally
      mCnn.Close()
    End Try

    ' All result rows, unfiltered, become BSErgebnis's list; the loop below and Excel_Ausgabe walk
    ' it through Current and MoveNext.
    Dim DT As DataTable = ds.Tables("PruefErgebnisse")
    BSErgebnis.DataSource = DT
    ' The row loop reads Current before each MoveNext, so it has to start at the first row.
    BSErgebnis.MoveFirst()             ' erst mal auf Anfang gehen
    ' With no results nMax is 0, the row loop never runs, and mDT holds only the weighting header
    ' row.
    Dim nMax As Integer = BSErgebnis.Count          ' Details Anzahl der Einträge

    mDT = New DataTable
    With mDT
      .Columns.Add("ID", GetType(Int32))               ' ID ist der Index Wert
      .Columns.Add("VolkID", GetType(Int32))             ' VolkID ist der Wert des Volkes
      .Columns.Add("gruppen", GetType(String))                          'Pruefgruppe
      .Columns.Add("bienenstand", GetType(String))          'Stand
      .Columns.Add("Beutenkennung", GetType(String))              ' Beutenkennung
      ' die erste Spalte, in welcher die Tabellenüberschriften stehen wird
      ' der xls - Tabelle hinzugefügt werden, wenn der Parameter der Wichtung aktiviert ist
      BSWichtung.Position = BSWichtung.Find("ID", 1)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("Sanftmut", GetType(String))
        _sanftmut = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 2)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("Schwarmneigung", GetType(String))
        _schwarm = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 3)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("volksstaerke", GetType(String))
        _volksstaerke = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 4)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("belagert", GetType(String))
        _wabenBelagert = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 5)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("brut", GetType(String))
        _wabenBrut = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 6)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("wabensitz", GetType(String))
        _wabenSitz = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 7)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("wabenbau", GetType(String))
        _wabenBau = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 8)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("wabenstetigkeit", GetType(String))
        _wabenStetigkeit = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 9)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("wirrbau", GetType(String))
        _wirrbau = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 10)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("vitalitätbiee", GetType(String))
        _vitalitaetBienen = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 11)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("vitalitätbrut", GetType(String))
        _vitalitaetBrut = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 12)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("winterfest", GetType(String))
        _winter = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 13)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("frühjahrsentwicklung", GetType(String))
        _fruehjahr = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 14)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("fruchtbarkeit", GetType(String))
        _fruchtbarkeit = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 15)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("pollen", GetType(String))
        _pollen = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 16)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("propolis", GetType(String))
        _propolis = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 17)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("wachs", GetType(String))
        _wachs = 1
      End If
      ' ID 19 is checked before ID 18, so honigernte is added to mDT, and shown in the grid,
      ' before varroa.
      BSWichtung.Position = BSWichtung.Find("ID", 19)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("honigernte", GetType(String))
        _honig = 1
      End If
      BSWichtung.Position = BSWichtung.Find("ID", 18)
      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then
        .Columns.Add("varroa", GetType(String))
        _varroa = 1
      End If


      ' Überschriften aufnehmen
      Dim r As DataRow
      myPosition = 0
      ' Header row: the string "1" is converted to the Int32 ID column, VolkID stays DBNull, and
      ' only active trait columns get text.
      r = .NewRow()
      r("ID") = "1"
      r("gruppen") = GetTerm("Wichtung")
      r("bienenstand") = " "
      r("Beutenkennung") = ""
      ' ###############################################################################
      ' hier wird die Überschrift der Eigenschaft in die Überschriftszeile geschrieben
      BSWichtung.MoveFirst()
      ' Walks the first 19 weighting rows in stored order and writes "+ <Wichtung> %" into the
      ' column named by Eigenschaft, so a weighting of 15 gives "+ 15 %"; lookup by column name
      ' ignores case when just one column matches, and an unmatched name throws.
      For myPosition = 1 To 19             ' 19 Eigenschaften sind an der Prüfung beteiligt

        If CInt(BSWichtung.Current("aktiviert")) <> 0 Then          ' Wert >= 1 = aktiviert und  = 0 = Feld nicht anzeigen
          Dim Eigenschaft As String = BSWichtung.Current("Eigenschaft")
          ' These three Eigenschaft values are mapped onto the shorter column names used for them
          ' in mDT.
          If Eigenschaft = "WabenBrut" Then Eigenschaft = "brut"
          If Eigenschaft = "VitalitätBienen" Then Eigenschaft = "vitalitätbiee"
          If Eigenschaft = "Winterfestigkeit" Then Eigenschaft = "winterfest"
          Dim Eigenschaft1 As String = "+ " & CStr(BSWichtung.Current("Wichtung")) & " %"
          r(Eigenschaft) = Eigenschaft1
        End If
        BSWichtung.MoveNext()
      Next
      ' The header row is added first and becomes row 0 of mDT, above all result rows.
      .Rows.Add(r)
      .AcceptChanges()
      ' ###############################################################################
      ' nach dem Kopf wird nun die Liste erstellt
      For i = 1 To nMax

        ' One mDT row for each PruefErgebnisse row; source cells that are DBNull leave the target
        ' cell DBNull.
        r = .NewRow()
        r("ID") = BSErgebnis.Current("ID")
        r("VolkID") = BSErgebnis.Current("VolkID")
        If Not IsDBNull(BSErgebnis.Current("Pruefgruppe")) Then
          r("gruppen") = CStr(BSErgebnis.Current("Pruefgruppe"))
        End If
        If Not IsDBNull(BSErgebnis.Current("StandName")) Then
          r("bienenstand") = CStr(BSErgebnis.Current("StandName"))
        End If
        If Not IsDBNull(BSErgebnis.Current("Beutenkennung")) Then
          r("Beutenkennung") = CStr(BSErgebnis.Current("Beutenkennung"))
        End If

        ' Odd rows are formatted plain and even rows as percent; the value is divided by 100 first
        ' because the % in the pattern multiplies by 100, so 42.5 gives "42.5" on row 1 and "42.5
        ' %" on row 2.
        If _sanftmut = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Sanftmut")) Then
            If i Mod 2 <> 0 Then
              r("Sanftmut") = Format(CSng(BSErgebnis.Current("Sanftmut")), "##.#")
            Else
              r("Sanftmut") = Format(CSng(BSErgebnis.Current("Sanftmut")) / 100, "##.# %")
            End If
          End If
        End If
        If _schwarm = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Schwarmneigung")) Then
            If i Mod 2 <> 0 Then
              r("Schwarmneigung") = Format(CSng(BSErgebnis.Current("Schwarmneigung")), "##.#")
            Else
              r("Schwarmneigung") = Format(CSng(BSErgebnis.Current("Schwarmneigung")) / 100, "##.# %")
            End If
          End If
        End If
        If _volksstaerke = 1 Then
          If Not IsDBNull(BSErgebnis.Current("volksstaerke")) Then
            If i Mod 2 <> 0 Then
              r("volksstaerke") = Format(CSng(BSErgebnis.Current("volksstaerke")), "##.#")
            Else
              r("volksstaerke") = Format(CSng(BSErgebnis.Current("volksstaerke")) / 100, "##.# %")
            End If
          End If
        End If
        If _wabenBelagert = 1 Then
          ' The DBNull test reads "Belagert" and the value reads "belagert"; DataRowView lookup by
          ' name ignores case when only one column matches, so both read the same field.
          If Not IsDBNull(BSErgebnis.Current("Belagert")) Then
            If i Mod 2 <> 0 Then
              r("belagert") = Format(CSng(BSErgebnis.Current("belagert")), "##.#")
            Else
              r("belagert") = Format(CSng(BSErgebnis.Current("belagert")) / 100, "##.# %")
            End If
          End If
        End If
        If _wabenBrut = 1 Then
          If Not IsDBNull(BSErgebnis.Current("WabenBrut")) Then
            If i Mod 2 <> 0 Then
              r("brut") = Format(CSng(BSErgebnis.Current("WabenBrut")), "##.#")
            Else
              r("brut") = Format(CSng(BSErgebnis.Current("WabenBrut")) / 100, "##.# %")
            End If
          End If
        End If
        If _wabenSitz = 1 Then
          If Not IsDBNull(BSErgebnis.Current("WabenSitz")) Then
            If i Mod 2 <> 0 Then
              r("wabensitz") = Format(CSng(BSErgebnis.Current("wabensitz")), "##.#")
            Else
              r("wabensitz") = Format(CSng(BSErgebnis.Current("wabensitz")) / 100, "##.# %")
            End If
          End If
        End If
        If _wabenBau = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Wabenbau")) Then
            If i Mod 2 <> 0 Then
              r("wabenbau") = Format(CSng(BSErgebnis.Current("wabenbau")), "##.#")
            Else
              r("wabenbau") = Format(CSng(BSErgebnis.Current("wabenbau")) / 100, "##.# %")
            End If
          End If
        End If

        If _wabenStetigkeit = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Wabenstetigkeit")) Then
            If i Mod 2 <> 0 Then
              r("Wabenstetigkeit") = Format(CSng(BSErgebnis.Current("Wabenstetigkeit")), "##.#")
            Else
              r("Wabenstetigkeit") = Format(CSng(BSErgebnis.Current("Wabenstetigkeit")) / 100, "##.# %")
            End If
          End If
        End If

        If _wirrbau = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Wirrbau")) Then
            If i Mod 2 <> 0 Then
              r("wirrbau") = Format(CSng(BSErgebnis.Current("wirrbau")), "##.#")
            Else
              r("wirrbau") = Format(CSng(BSErgebnis.Current("wirrbau")) / 100, "##.# %")
            End If
          End If
        End If
        If _vitalitaetBienen = 1 Then
          If Not IsDBNull(BSErgebnis.Current("VitalitätBienen")) Then
            If i Mod 2 <> 0 Then
              r("vitalitätbiee") = Format(CSng(BSErgebnis.Current("VitalitätBienen")), "##.#")
            Else
              r("vitalitätbiee") = Format(CSng(BSErgebnis.Current("VitalitätBienen")) / 100, "##.# %")
            End If
          End If
        End If
        If _vitalitaetBrut = 1 Then
          If Not IsDBNull(BSErgebnis.Current("VitalitätBrut")) Then
            If i Mod 2 <> 0 Then
              r("vitalitätbrut") = Format(CSng(BSErgebnis.Current("vitalitätbrut")), "##.#")
            Else
              r("vitalitätbrut") = Format(CSng(BSErgebnis.Current("vitalitätbrut")) / 100, "##.# %")
            End If
          End If
        End If

        If _winter = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Winterfestigkeit")) Then
            If i Mod 2 <> 0 Then
              r("winterfest") = Format(CSng(BSErgebnis.Current("Winterfestigkeit")), "##.#")
            Else
              r("winterfest") = Format(CSng(BSErgebnis.Current("Winterfestigkeit")) / 100, "##.# %")
            End If
          End If
        End If        'Winterfestigkeit

        If _fruehjahr = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Frühjahrsentwicklung")) Then
            If i Mod 2 <> 0 Then
              r("frühjahrsentwicklung") = Format(CSng(BSErgebnis.Current("frühjahrsentwicklung")), "##.#")
            Else
              r("frühjahrsentwicklung") = Format(CSng(BSErgebnis.Current("frühjahrsentwicklung")) / 100, "##.# %")
            End If
          End If
        End If      'Frühjahrsentwicklung

        If _fruchtbarkeit = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Fruchtbarkeit")) Then
            If i Mod 2 <> 0 Then
              r("fruchtbarkeit") = Format(CSng(BSErgebnis.Current("fruchtbarkeit")), "##.#")
            Else
              r("fruchtbarkeit") = Format(CSng(BSErgebnis.Current("fruchtbarkeit")) / 100, "##.# %")
            End If
          End If
        End If         'Fruchtbarkeit

        If _pollen = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Pollen")) Then
            If i Mod 2 <> 0 Then
              r("pollen") = Format(CSng(BSErgebnis.Current("pollen")), "##.#")
            Else
              r("pollen") = Format(CSng(BSErgebnis.Current("pollen")) / 100, "##.# %")
            End If
          End If
        End If      'Pollen

        If _propolis = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Propolis")) Then
            If i Mod 2 <> 0 Then
              r("propolis") = Format(CSng(BSErgebnis.Current("propolis")), "##.#")
            Else
              r("propolis") = Format(CSng(BSErgebnis.Current("propolis")) / 100, "##.# %")
            End If
          End If
        End If        'Propolis

        If _wachs = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Wachs")) Then
            If i Mod 2 <> 0 Then
              r("wachs") = Format(CSng(BSErgebnis.Current("wachs")), "##.#")
            Else
              r("wachs") = Format(CSng(BSErgebnis.Current("wachs")) / 100, "##.# %")
            End If
          End If
        End If         'wachs

        If _honig = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Honigernte")) Then
            If i Mod 2 <> 0 Then
              r("honigernte") = Format(CSng(BSErgebnis.Current("honigernte")), "##.#")
            Else
              r("honigernte") = Format(CSng(BSErgebnis.Current("honigernte")) / 100, "##.# %")
            End If
          End If
        End If

        If _varroa = 1 Then
          If Not IsDBNull(BSErgebnis.Current("Varroa")) Then
            If i Mod 2 <> 0 Then
              r("varroa") = Format(CSng(BSErgebnis.Current("varroa")), "##.#")
            Else
              r("varroa") = Format(CSng(BSErgebnis.Current("varroa")) / 100, "##.# %")

            End If
          End If
        End If     'Varroa

        ' At the last row MoveNext leaves the position unchanged, so running one MoveNext too many
        ' does no harm.
        .Rows.Add(r)
        BSErgebnis.MoveNext()
      Next               ' Folgezeile

      .AcceptChanges()

    End With

    ' Binding through a DataView lets the grid sort by setting DataView.Sort, which DGV_Sorted
    ' then reads.
    mDV = New DataView(mDT)

    ' Same CurrencyManager the grid uses for mDV, as both go through the form's BindingContext.
    mCM = BindingContext.Item(mDV)

    DGV.DataSource = mDV
    With DGV

      ' Mono's DataGridView looks up columns by name with regard to case, so "VolkID",
      ' "wabenstetigkeit" and "varroa" are created in that case above. Each trait column is set up
      ' only when its flag is set, because the column exists
      ' only then.
      .Columns("ID").Visible = False
      ' ID and VolkID stay in the table for lookups and printing but are hidden from the user.
      .Columns("VolkID").Visible = False
      .Columns("gruppen").Width = 50
      .Columns("gruppen").HeaderText = GetTerm("gruppen")
      .Columns("bienenstand").Width = 50
      .Columns("bienenstand").HeaderText = GetTerm("bienenstand")
      .Columns("Beutenkennung").Width = 50
      .Columns("Beutenkennung").HeaderText = GetTerm("Beutenkennung")

      ' Each trait column is set up only under its flag; naming a column that was never added
      ' would make Columns(...) return Nothing and the property access would throw.
      If _sanftmut = 1 Then
        .Columns("Sanftmut").Width = 45
        .Columns("Sanftmut").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("Sanftmut").HeaderText = GetTerm("Sanftmut")
      End If

      If _schwarm = 1 Then
        .Columns("Schwarmneigung").Width = 45
        .Columns("Schwarmneigung").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("Schwarmneigung").HeaderText = GetTerm("Schwarmneigung")
      End If

      If _volksstaerke = 1 Then
        .Columns("volksstaerke").Width = 45
        .Columns("volksstaerke").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("volksstaerke").HeaderText = GetTerm("volksstaerke")
      End If

      If _wabenBelagert = 1 Then
        .Columns("belagert").Width = 45
        .Columns("belagert").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("belagert").HeaderText = GetTerm("belagert")
      End If

      If _wabenBrut = 1 Then
        .Columns("brut").Width = 45
        .Columns("brut").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("brut").HeaderText = GetTerm("brut")
      End If

      If _wabenSitz = 1 Then
        .Columns("wabensitz").Width = 45
        .Columns("wabensitz").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("wabensitz").HeaderText = GetTerm("wabensitz")
      End If
      If _wabenBau = 1 Then
        .Columns("wabenbau").Width = 45
        .Columns("wabenbau").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("wabenbau").HeaderText = GetTerm("wabenbau")
      End If
      If _wabenStetigkeit = 1 Then
        .Columns("wabenstetigkeit").Width = 45
        .Columns("wabenstetigkeit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("wabenstetigkeit").HeaderText = GetTerm("wabenstetigkeit")
      End If
      If _wirrbau = 1 Then
        .Columns("wirrbau").Width = 45
        .Columns("wirrbau").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("wirrbau").HeaderText = GetTerm("wirrbau")
      End If
      If _vitalitaetBienen = 1 Then
        .Columns("vitalitätbiee").Width = 45
        .Columns("vitalitätbiee").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("vitalitätbiee").HeaderText = GetTerm("vitalitätbiee")
      End If
      If _vitalitaetBrut = 1 Then
        .Columns("vitalitätbrut").Width = 45
        .Columns("vitalitätbrut").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("vitalitätbrut").HeaderText = GetTerm("vitalitätbrut")
      End If
      If _winter = 1 Then
        .Columns("winterfest").Width = 45
        .Columns("winterfest").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("winterfest").HeaderText = GetTerm("winterfest")
      End If
      If _fruehjahr = 1 Then
        .Columns("frühjahrsentwicklung").Width = 45
        .Columns("frühjahrsentwicklung").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("frühjahrsentwicklung").HeaderText = GetTerm("frühjahrsentwicklung")
      End If
      If _fruchtbarkeit = 1 Then
        .Columns("fruchtbarkeit").Width = 45
        .Columns("fruchtbarkeit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("fruchtbarkeit").HeaderText = GetTerm("fruchtbarkeit")
      End If
      If _pollen = 1 Then
        .Columns("pollen").Width = 45
        .Columns("pollen").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("pollen").HeaderText = GetTerm("pollen")
      End If
      If _propolis = 1 Then
        .Columns("propolis").Width = 45
        .Columns("propolis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Header term keys do not always match column names: propolis and wachs use the "...menge"
        ' terms.
        .Columns("propolis").HeaderText = GetTerm("propolismenge")
      End If
      If _wachs = 1 Then
        .Columns("wachs").Width = 45
        .Columns("wachs").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("wachs").HeaderText = GetTerm("wachsmenge")
      End If
      If _honig = 1 Then
        .Columns("honigernte").Width = 45
        .Columns("honigernte").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("honigernte").HeaderText = GetTerm("honigernte")
      End If
      If _varroa = 1 Then
        .Columns("varroa").Width = 45
        .Columns("varroa").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("varroa").HeaderText = GetTerm("varroa")
      End If
    End With

  End Sub

  ''' <summary>
  ''' Builds a new Excel workbook: row 1 has pos, group, stand, Beutenkennung and the Eigenschaft of
  ''' each active weighting, then one row per BSErgebnis result with flagged trait values as percent
  ''' text; it saves to MyExcelPath and leaves Excel open.
  ''' </summary>
  Private Sub Excel_Ausgabe()
    Dim i As Integer = 0
    Dim myPruefOption As Integer = 0
    ' Result count is stored in a Short, so more than 32767 results makes the implicit conversion
    ' throw OverflowException.
    Dim a As Short = 0
    Dim xlsFileName As String

    xlsFileName = MyExcelPath & "Pruefergebnis.xls"

    ' Any earlier export file is removed first, so SaveAs does not find a file of that name
    ' already there.
    If My.Computer.FileSystem.FileExists(xlsFileName) Then
      My.Computer.FileSystem.DeleteFile(xlsFileName)
    End If

    ' Excel is started through its ProgID at run time; this only works where the Load check found
    ' Excel installed.
    xlApp = CType(CreateObject("Excel.Application"), excel.Application)
    xlBook = xlApp.Workbooks.Add()
    xlSheet = CType(xlBook.Worksheets(1), excel.Worksheet)

    xlSheet.Name = "Pruefergebnis.xls"

    ' Schleife für Durchlauf

    a = BSErgebnis.Count                's = Recordset; d.h. Anzahl der Records des Volkstabelleneintrages
    ' Rows are read through Current and MoveNext, so the loop has to start at the first result.
    BSErgebnis.MoveFirst()
    ' Ueberschriften der Spalten festlegen

    xlSheet.Cells(1, 1) = GetTerm("pos")
    xlSheet.Cells(1, 2) = GetTerm("gruppen")
    xlSheet.Cells(1, 3) = GetTerm("bienenstand")
    xlSheet.Cells(1, 4) = GetTerm("Beutenkennung")

    BSWichtung.MoveFirst()
    ' Ab hier wird die Überschrift der Eigenschaft in die Überschriftszeile geschrieben

    i = 4

    ' Trait headers start at column 5, one for each weighting row whose "aktiviert" is nonzero, in
    ' stored order.
    For myPruefOption = 1 To 19             ' 19 Eigenschaften sind an der Prüfung beteiligt

      If CInt(BSWichtung.Current("aktiviert")) <> 0 Then          ' Wert >= 1 = aktiviert und  = 0 = Feld nicht anzeigen
        i = i + 1
        xlSheet.Cells(1, i) = CStr(BSWichtung.Current("Eigenschaft"))
      End If
      BSWichtung.MoveNext()
    Next

    ' Sheet row E holds result E-1, and its label is built from E, so the first result is written
    ' in row 2 as "Pos. 2".
    For E As Short = 2 To a + 1                  'hier   beginnt die ZeilenSchleife (Anz= Anzahl der Zeilen)

      xlSheet.Cells(E, 1) = "Pos. " & E              ' Bemerkung
      xlSheet.Cells(E, 2) = BSErgebnis.Current("pruefgruppe")
      xlSheet.Cells(E, 3) = BSErgebnis.Current("Standname")
      xlSheet.Cells(E, 4) = BSErgebnis.Current("Beutenkennung")
      ' Column counter goes back to 4 for each row, so the first flagged trait lands in column 5.
      i = 4                                                                        ' i = Spaltennummer

      ' The column counter advances even when the value is DBNull, so an empty cell keeps later
      ' values under their headers.
      If _sanftmut = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Sanftmut")) Then
          ' Unlike the grid, every row here uses the percent form, so 42.5 is written as the text
          ' "42.5 %".
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Sanftmut")) / 100, "##.# %")
        End If
      End If

      If _schwarm = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Schwarmneigung")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Schwarmneigung")) / 100, "##.# %")
        End If
      End If

      If _volksstaerke = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("volksstaerke")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Volksstaerke")) / 100, "##.# %")
        End If
      End If

      If _wabenBelagert = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Belagert")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Belagert")) / 100, "##.# %")
        End If
      End If

      If _wabenBrut = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("WabenBrut")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("WabenBrut")) / 100, "##.# %")
        End If
      End If

      If _wabenSitz = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("WabenSitz")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("WabenSitz")) / 100, "##.# %")
        End If
      End If

      If _wabenBau = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Wabenbau")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Wabenbau")) / 100, "##.# %")
        End If
      End If

      If _wabenStetigkeit = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Wabenstetigkeit")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Wabenstetigkeit")) / 100, "##.# %")
        End If
      End If

      If _wirrbau = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Wirrbau")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Wirrbau")) / 100, "##.# %")
        End If
      End If

      If _vitalitaetBienen = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("VitalitätBienen")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("VitalitätBienen")) / 100, "##.# %")
        End If
      End If

      If _vitalitaetBrut = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("VitalitätBrut")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("VitalitätBrut")) / 100, "##.# %")
        End If
      End If

      If _winter = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Winterfestigkeit")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Winterfestigkeit")) / 100, "##.# %")
        End If
      End If

      If _fruehjahr = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Frühjahrsentwicklung")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Frühjahrsentwicklung")) / 100, "##.# %")
        End If
      End If

      If _fruchtbarkeit = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Fruchtbarkeit")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Fruchtbarkeit")) / 100, "##.# %")
        End If
      End If

      If _pollen = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Pollen")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Pollen")) / 100, "##.# %")
        End If
      End If

      If _propolis = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Propolis")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Propolis")) / 100, "##.# %")
        End If
      End If

      If _wachs = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Wachs")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Wachs")) / 100, "##.# %")
        End If
      End If

      If _varroa = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Varroa")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Varroa")) / 100, "##.# %")
        End If
      End If

      If _honig = 1 Then
        i = i + 1
        If Not IsDBNull(BSErgebnis.Current("Honigernte")) Then
          xlSheet.Cells(E, i) = Format(CSng(BSErgebnis.Current("Honigernte")) / 100, "##.# %")
        End If
      End If

      BSErgebnis.MoveNext()                 'Recordset einen Schritt weitergehen

    Next

    ' Saves the workbook under the path built above and then makes the Excel window visible,
    ' leaving the application open for the user.
    xlSheet.SaveAs(xlsFileName)
    xlSheet.Application.Visible = True

  End Sub

  ' #####################################################################################
  ' Um die Daten eines BindingSources zu sortieren, muessen diese noch bearbeitet werden
  ' Die Codierung orientiert sich an den Anforderungen des "Currency", welches jeweils
  ' einen Paramter aus den aufgelisteten Feldern zur Verfügung stellt
  ' Parameter Volk_ID
  ' #####################################################################################
  Private Sub DGV_Sorted(ByVal sender As Object, _
                            ByVal e As System.EventArgs) Handles DGV.Sorted

    ' After the grid sorts, tries to put the current row back on the stored key; DataView.Find
    ' searches the sort column, so the key has to match that column.
    Try

      ' An ascending grid sort sets Sort to "[ID]" or "[VolkID]"; a descending sort adds " DESC"
      ' and falls to Case Else.
      Select Case mDV.Sort
        Case "[" & mDT.Columns(0).ColumnName & "]"
          mCM.Position = mDV.Find(mCurrentRow(0))
        Case "[" & mDT.Columns(1).ColumnName & "]"
          mCM.Position = mDV.Find(mCurrentRow(1))
        Case Else
          ' Assigning the position to itself leaves the current row where the sort put it.
          mCM.Position = mCM.Position
      End Select

    Catch ex As Exception
    End Try

  End Sub

  ''' <summary>
  ''' Reloads every result into BSErgebnis and binds the grid straight to BSErgebnis, which replaces
  ''' the mDV binding and its column setup.
  ''' </summary>
  Public Sub PruefErgebnisse_holen()

    SQL = "select * from PruefErgebnisse"
    la = New OleDbDataAdapter(SQL, mCnn)
    mCnn.Open()
    Dim ds As New DataSet
    Try
      la.Fill(ds, "PruefErgebnisse")
    Finally
      mCnn.Close()
    End Try

    Dim DT As DataTable = ds.Tables("PruefErgebnisse")
    BSErgebnis.DataSource = DT
    DGV.DataSource = BSErgebnis

  End Sub
  ''' <summary>
  ''' Loads all weighting rows into BSWichtung; Pruefgruppe_laden, Excel_Ausgabe and PrintPage all
  ''' walk it by position from the first row.
  ''' </summary>
  Public Sub PruefWichtungen_holen()

    SQL = "select * from PruefWichtungen"
    la = New OleDbDataAdapter(SQL, mCnn)
    mCnn.Open()
    Dim ds As New DataSet
    Try
      la.Fill(ds, "PruefWichtungen")
    Finally
      mCnn.Close()
    End Try

    Dim DT As DataTable = ds.Tables("PruefWichtungen")
    BSWichtung.DataSource = DT

  End Sub

  ''' <summary>
  ''' Bound to DoubleClick despite its name; enabling TSPrint is the only way printing becomes
  ''' possible.
  ''' </summary>
  Private Sub DGV_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles DGV.DoubleClick

    TSPrint.Enabled = True

  End Sub
  Private Sub TSPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSPrint.Click

    Call Drucken_Beurteilung_vorbereiten()

  End Sub


  ''' <summary>
  ''' Loads the Stockkarten row of the grid's current colony into BSVolkdaten, runs the preview,
  ''' then gives BSErgebnis its full list back; the empty Catch stops printing quietly on any
  ''' failure.
  ''' </summary>
  Private Sub Drucken_Beurteilung_vorbereiten()

    Try

      ' Str takes a number, so the string is converted first and a leading space is added for
      ' positives: "17" gives " 17", and the query ends "VolkID= 17". On the header row VolkID is
      ' DBNull, its text is empty, the conversion throws and nothing is printed.
      ClickID = Str(DGV.CurrentRow.Cells("VolkID").Value.ToString())
      SQL = "select * from Stockkarten WHERE VolkID=" & ClickID
      la = New OleDbDataAdapter(SQL, mCnn)
      mCnn.Open()
      Dim ds As New DataSet
      Try
        la.Fill(ds, "Stockkarten")
      Finally
        mCnn.Close()
      End Try
      Dim DT As DataTable = ds.Tables("Stockkarten")
      BSVolkdaten.DataSource = DT
      Dim numberOfRows As Integer = BSVolkdaten.Count

      ' The restore runs only after the preview closes, because ShowDialog blocks;
      ' Drucken_Beurteilungsbogen catches its own errors, so the restore still happens when
      ' printing fails.
      Dim Liste As Object = BSErgebnis.DataSource   ' die ganze Ergebnisliste für den Excel-Export behalten
      Call Drucken_Beurteilungsbogen()
      BSErgebnis.DataSource = Liste

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' The preview renders the page by raising PrintPage; confirming with OK prints for real, which
  ''' raises PrintPage once more.
  ''' </summary>
  Private Sub Drucken_Beurteilungsbogen()
    Try


      With PrintPreviewDialog1
        .Document = PrintDocument3
        ' Mono: Vorschau und PageBounds bleiben bei Landscape hochkant; daher statt Landscape das Papier A4 quer
        .Document.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("A4 quer", 1169, 827)
        If .ShowDialog() = Windows.Forms.DialogResult.OK Then
          Me.PrintDocument3.Print()
        End If
      End With
    Catch ex As Exception

    End Try

  End Sub


  ''' <summary>
  ''' Draws one page: queen image and QR code at the top, colony data as label/value lines at x 70
  ''' and 285, then two trait tables; the first covers weighting rows 1-10 and the second the rows
  ''' after them. HasMorePages is never set, so there is a single page.
  ''' </summary>
  Friend Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
    ' ----------------------------------------------------------------------------
    ' hier wird der Beurteilungsbogen, welche öfter beim Durchgang der Völker 
    ' ausgedruckt wird, formatiert
    ' Befundliste der Beurteilung wird von links nach rechts und dann von oben nach unten geordnet
    ' ----------------------------------------------------------------------------


    ' die Sanftmut ..... nach eigenen Wünchen ein- oder auszuschalten

    sf.Alignment = StringAlignment.Far              'rechts ausgerichtet

    Dim Rassenbuchtext1 As String = ""
    Dim i As Integer
    Dim y_höhe As Single = 20         'Start Höhe in der Seite für Datum und Kopfdaten
    Dim Datum As String = CStr(Date.Today)

    Dim Page As Integer                               'PrintPage Übergabe

    Dim myCount As Integer

    ' Zeichenfarbe 0 to 5 picks the colour text below; any other value leaves Rassenbuchtext1
    ' empty.
    Page = BSVolkdaten.Current("Zeichenfarbe")

    Select Case Page

      Case 0                                        'Zeichnfarbe nicht angegeben
        Rassenbuchtext1 = GetTerm("farbeohne")
      Case 1
        Rassenbuchtext1 = GetTerm("farbeblau")
      Case 2
        Rassenbuchtext1 = GetTerm("farbeWeiss")
      Case 3
        Rassenbuchtext1 = GetTerm("farbeGelb")
      Case 4
        Rassenbuchtext1 = GetTerm("farbeRot")
      Case 5
        Rassenbuchtext1 = GetTerm("farbeGrün")

    End Select

    ' Foto Königin aus der Datei aufrufen                            

    ImageNummer = BSVolkdaten.Current("Zeichenfarbe")
    ' Clamped to the image list's range 0 to 5, so a stored 7 shows image 5 and a stored -1 shows
    ' image 0.
    If ImageNummer < 0 Then ImageNummer = 0
    If ImageNummer > 5 Then ImageNummer = 5
    PictureBoxKö.Image = frmImage.Königinnen_PNG.Images(ImageNummer)
    'Create DrawInformation Object
    Using nachricht As Graphics = e.Graphics
      'Draw strings into PrintPage
      Try
        Dim KöImage As Image = PictureBoxKö.Image
        ' The image is scaled into a 180 x 190 box in the page's default units; the Catch skips it
        ' if no image is available.
        Dim Köloc As New RectangleF(450, 25, 180, 190)
        nachricht.DrawImage(KöImage, Köloc)
      Catch ex As Exception
      End Try

      Dim Zeichennr As Integer = BSVolkdaten.Current("Zeichennummer")

      ' Shifted by one, so colour code 1 selects case 0 (white digits) and code 4 selects case 3
      ' (white); codes 0 and 6 or above draw no number over the image.
      Select Case Page - 1
        Case 0
          nachricht.DrawString(Zeichennr, FontiFett, _
                     Brushes.White, 526, 63)           ' rot Farbe weiss
        Case 1
          nachricht.DrawString(Zeichennr, FontiFett, _
                     Brushes.Black, 526, 63)           ' schwarz 
        Case 2
          nachricht.DrawString(Zeichennr, FontiFett, _
                     Brushes.Black, 526, 63)           ' gelb
        Case 3
          nachricht.DrawString(Zeichennr, FontiFett, _
                     Brushes.White, 526, 63)           ' Blau
        Case 4
          nachricht.DrawString(Zeichennr, FontiFett, _
                     Brushes.Black, 526, 63)           ' rot
      End Select

      ' Für PQ-Code
      ' beutenkennung ist der String
      Try

        Dim beutenkennung As String
        beutenkennung = BSVolkdaten.Current("Beutenkennung")
        ' The QR code holds the Beutenkennung text; any failure, such as the barcode library file
        ' missing, goes to ZXing_da and the sheet is drawn without the code.
        PicQR.Image = CreateQrCodeDynamic(beutenkennung, New System.IO.FileInfo(sDownloadDirectory & qrixi))

        Dim QRImage As Image = PicQR.Image
        Dim QRloc As New RectangleF(630, 50, 180, 180)
        nachricht.DrawImage(QRImage, QRloc)
      Catch ex As Exception
        Call ZXing_da()
      End Try

      ' Date sits at the top right, at y 20; the lines below advance y_höhe to 50, 80, 98, 116,
      ' 134, 152, 170, 192 and finally 222.
      nachricht.DrawString(GetTerm("Datum") & "  : " & Datum, Fonti10, Brushes.Black, 600, y_höhe)

      ' Titel des Volkes anzeigen aufrufen und Datum ausgeben
      y_höhe = y_höhe + 30                                           ' Datum

      ' Labels are drawn at x 70 and values at x 285, so the values line up as a second column.
      nachricht.DrawString(GetTerm("bienenstand") & " : " & CStr(BSVolkdaten.Current("Stand")), Fonti10Fett, Brushes.Black, 70, y_höhe)      ' Volk Name

      y_höhe = y_höhe + 30       ' nach untern
      nachricht.DrawString(GetTerm("beutenkennung"), Fonti10, Brushes.Black, 70, y_höhe)
      nachricht.DrawString(BSVolkdaten.Current("Beutenkennung"), Fonti10, Brushes.Black, 285, y_höhe)

      y_höhe = y_höhe + 18
      nachricht.DrawString(GetTerm("Rasse"), Fonti10, Brushes.Black, 70, y_höhe)
      nachricht.DrawString(BSVolkdaten.Current("Rasse"), Fonti10, Brushes.Black, 285, y_höhe)                    'Rasse des Volkes

      y_höhe = y_höhe + 18
      nachricht.DrawString(GetTerm("zuechter"), Fonti10, Brushes.Black, 70, y_höhe)
      nachricht.DrawString(BSVolkdaten.Current("Zuechter"), Fonti10, Brushes.Black, 285, y_höhe)                                     ' Züchter

      y_höhe = y_höhe + 18

      nachricht.DrawString(GetTerm("Zeichenfarbe"), Fonti10, Brushes.Black, 70, y_höhe)
      nachricht.DrawString(Rassenbuchtext1, Fonti10, Brushes.Black, 285, y_höhe)

      y_höhe = y_höhe + 18
      nachricht.DrawString(GetTerm("Zeichennummer"), Fonti10, Brushes.Black, 70, y_höhe)
      nachricht.DrawString(Zeichennr, Fonti10, Brushes.Black, 285, y_höhe)

      y_höhe = y_höhe + 18
      nachricht.DrawString(GetTerm("ErsteEilage"), Fonti10, Brushes.Black, 70, y_höhe)
      nachricht.DrawString(BSVolkdaten.Current("ErsteEilage"), Fonti10, Brushes.Black, 285, y_höhe)

      y_höhe = y_höhe + 22
      nachricht.DrawString(GetTerm("zuchtbuchnummer"), Fonti10Fett, Brushes.Black, 70, y_höhe)

      nachricht.DrawString(BSVolkdaten.Current("ZuchtbuchNr"), Fonti10Fett, Brushes.Black, 285, y_höhe)          'Hervorheben von zuchtbuchnummer

      y_höhe = y_höhe + 30
      ' Die Überschrift für die auszugebenden Inhalte ist bestimmt
      ' Es ist die Überschrift in der Überschriftszeile
      ' Weiter oder das 1. Volk suchen
      ' Die Position der Überschriften muss pro Volk 

      ' ###################################################################
      '  die Beurteilung als Tabelle aufbauen und aus der View holen
      ' die View liegt als BSErgebnis vor
      ' holen der Stockkarten Daten des angeklickten Volkes
      ' Both queries filter by the colony of BSVolkdaten, the one the sheet is drawn for. The
      ' adapters are built from mCnnStr and open their own connection.
      la = New OleDbDataAdapter("select * from Stockbeurteilung WHERE VOLKID=" & BSVolkdaten.Current("VolkID"), mCnnStr)
      mCnn.Open()
      Dim ds3 As New DataSet
      Try
        la.Fill(ds3, "Stockbeurteilung")
      Finally
        mCnn.Close()
      End Try

      Dim DT3 As DataTable = ds3.Tables("Stockbeurteilung")
      BSBeurteilung.DataSource = DT3
      ' Prüfergebnis mit Prüfergebnisliste der Prüfung ergänzen

      la = New OleDbDataAdapter("select * from Pruefergebnisse WHERE VOLKID=" & BSVolkdaten.Current("VolkID"), mCnnStr)
      mCnn.Open()
      Dim ds2 As New DataSet
      Try
        la.Fill(ds2, "Pruefergebnisse")
      Finally
        mCnn.Close()
      End Try

      ' Holds only the result rows of the colony being printed, in table order; the tables below
      ' read the first and the last of them.
      Dim DT2 As DataTable = ds2.Tables("Pruefergebnisse")
      ' While the sheet is drawn, BSErgebnis holds only this colony's PruefErgebnisse rows;
      ' Drucken_Beurteilung_vorbereiten gives it the full list of Pruefgruppe_laden back.
      BSErgebnis.DataSource = DT2

      ' ###############################################################################
      ' hier wird die Überschrift der Eigenschaft in die Überschriftszeile geschrieben
      ' Tabellenbreite links und rechts für die Formatierung festlegen
      Dim TabRechts As Integer = 100
      ' Top edge of the upper table follows the header text: 222 + 50 gives 272.
      Dim TabOben As Integer = CInt(y_höhe + 50)
      Dim TabUnten As Integer = 430
      Dim TabUntenOben As Integer = 500
      ' Text rows of the upper table are fixed: labels at 290, the first value at 330, the percent
      ' at 370 and the weighting at 405.
      y_höhe = 300

      ' Aufteilung der Wichtungen für den Bogen

      BSWichtung.MoveFirst()

      myCount = 0
      BSWichtung.MoveFirst()
      Dim VarPos As Integer = 50
      Dim Fuss As Integer = 2
      Dim myPosition As Integer = 1
      Dim VarPosY As Integer = 10
      Dim Bezeichnung As String = ""
      Dim VarAttribut As String = ""


      ' Reads weighting rows 1 to 10 from the first row; the cursor is left on row 11 for the
      ' lower table.
      For i = myPosition To VarPosY

        ' Here a column is drawn only when "aktiviert" is exactly 1, whereas the grid and the
        ' export accept any nonzero value.
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

          ' First active column starts at x 150, and each further active one is 100 further right.
          VarPos = VarPos + TabRechts
          Dim Wichtung As Single = BSWichtung.Current("Wichtung")
          VarAttribut = BSWichtung.Current("Eigenschaft")

          ' Label comes from the loop position, while the value comes from the column named by
          ' Eigenschaft in this colony's results.
          Select Case i

            Case 1
              Bezeichnung = GetTerm("Sanftmut")

            Case 2
              Bezeichnung = GetTerm("Schwarmneigung")
            Case 3
              Bezeichnung = GetTerm("volksstaerke")

            Case 4
              Bezeichnung = GetTerm("belagert")

            Case 5
              Bezeichnung = GetTerm("Brut")

            Case 6
              Bezeichnung = GetTerm("Wabensitz")

            Case 7
              Bezeichnung = GetTerm("Wabenbau")

            Case 8
              Bezeichnung = GetTerm("Wabenstetigkeit")

            Case 9
              Bezeichnung = GetTerm("Wirrbau")

            Case 10
              Bezeichnung = GetTerm("vitalitätbiee")

          End Select

          ' Labels are cut to 14 characters so they fit in a 100-wide column.
          nachricht.DrawString(Mid(Bezeichnung, 1, 14), FontiKlein, Brushes.Black, VarPos, y_höhe - 10)
          ' First result row is shown plain and the last one as percent; with a single row both
          ' read that row, so 42.5 appears as "42.5" and "42.5 %".
          BSErgebnis.MoveFirst()
          nachricht.DrawString(Format(CSng(BSErgebnis.Current(VarAttribut)), "##.#"), FontiKlein, Brushes.Black, VarPos + 20, y_höhe + 30)
          BSErgebnis.MoveLast()
          nachricht.DrawString(Format(CSng(BSErgebnis.Current(VarAttribut)) / 100, "##.# %"), FontiKlein, Brushes.Black, VarPos + 20, y_höhe + 70)
          If Wichtung > 0 Then 'Zeile -Zwischendrucken
            ' Percent pattern multiplies by 100 after the division, so a weighting of 15 prints as
            ' "+ 15 % "; a zero weighting prints nothing.
            nachricht.DrawString(Format(Wichtung / 100, "+ ## % "), FontiKlein, Brushes.Black, VarPos + 20, y_höhe + 105)
            Wichtung = 0                                                ' Überlauf löschen
          End If

        End If

        BSWichtung.MoveNext()
        ' Drawn on every pass at the current x, so an inactive row draws the previous column's
        ' border again; as an example, three active rows give borders at 150, 250 and 350.
        e.Graphics.DrawLine(Pens.Black, VarPos, TabOben, VarPos, TabUnten)   ' Zeilen aufbauen für 5 Zeilen
      Next

      ' Zeilen aufbauen
      VarPos = VarPos + TabRechts

      ' Closing border 100 right of the last column; in the example above it is at 450, and the
      ' horizontal lines run from 50 to there.
      e.Graphics.DrawLine(Pens.Black, VarPos, TabOben, VarPos, TabUnten)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, TabOben, VarPos, TabOben)
      ' Row dividers at fixed heights 320, 360 and 400 separate the label, value, percent and
      ' weighting rows.
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 320, VarPos, 320)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 360, VarPos, 360)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 400, VarPos, 400)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 430, VarPos, 430)
      e.Graphics.DrawLine(Pens.Black, 50, TabOben, 50, TabUnten)


      ' Row titles in the left column at x 50, on the same heights as the column text.
      nachricht.DrawString(GetTerm("Bezeichnung"), FontiKlein, Brushes.Black, 50, y_höhe - 10)
      nachricht.DrawString(GetTerm("beurteilung"), FontiKlein, Brushes.Black, 50, y_höhe + 30)
      nachricht.DrawString(" %", FontiKlein, Brushes.Black, 50, y_höhe + 70)
      nachricht.DrawString(GetTerm("Wichtung"), FontiKlein, Brushes.Black, 50, y_höhe + 110)


      ' The lower table starts again from the left edge; its first active column is at x 150.
      VarPos = 50
      ' ##########################################################
      ' Besser - hier nach der Wichtung
      ' nur 1 Spalte zusätzlich wird erstellt in dieser Formatierung
      ' um die Überschrift Feste Vorgabe zu ermöglichen 
      ' ##########################################################

      If Not Fuss = 2 Then Return     ' UE Ende wenn 4 oder größer


      ' Lower table text: labels at 460, the first value at 500, the percent at 540 and the
      ' weighting at 575.
      y_höhe = 470                      'Start-Y-Wert bis 700
      ' BSWichtung is not reset, so pass i reads weighting row 10 + i, and the labels follow from
      ' i starting with vitalitätbrut.
      For i = 1 To 10               ' durchlaufe die Schleife für Zeile 
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
          Dim Wichtung As Single = BSWichtung.Current("Wichtung")
          VarAttribut = BSWichtung.Current("Eigenschaft")

          VarPos = VarPos + TabRechts
          Select Case i

            Case 1
              Bezeichnung = GetTerm("vitalitätbrut")

            Case 2
              Bezeichnung = GetTerm("winterfest")

            Case 3
              Bezeichnung = GetTerm("frühjahrsentwicklung")

            Case 4
              Bezeichnung = GetTerm("Fruchtbarkeit")

            Case 5
              Bezeichnung = GetTerm("pollenmenge")

            Case 6
              Bezeichnung = GetTerm("propolismenge")

            Case 7
              Bezeichnung = GetTerm("wachsmenge")

            Case 8
              Bezeichnung = GetTerm("Varroa")

            Case 9
              Bezeichnung = GetTerm("Honigernte")

          End Select

          ' On the tenth pass (weighting row 20) nothing is drawn, but the cursor still moves on
          ' and a border is still drawn.
          If i < 10 Then

            nachricht.DrawString(Mid(Bezeichnung, 1, 14), FontiKlein, Brushes.Black, VarPos, y_höhe - 10)
            BSErgebnis.MoveFirst()
            nachricht.DrawString(Format(CSng(BSErgebnis.Current(VarAttribut)), "##.#"), FontiKlein, Brushes.Black, VarPos + 20, y_höhe + 30)
            BSErgebnis.MoveLast()
            nachricht.DrawString(Format(CSng(BSErgebnis.Current(VarAttribut)) / 100, "##.# %"), FontiKlein, Brushes.Black, VarPos + 20, y_höhe + 70)
            If Wichtung > 0 Then           'Zeile - bei akt. Nur bei >0
              nachricht.DrawString(Format(Wichtung / 100, "+ ## % "), FontiKlein, Brushes.Black, VarPos + 20, y_höhe + 105)
              Wichtung = 0                                                ' Überlauf löschen
            End If

          End If
        End If
        BSWichtung.MoveNext()
        ' Vertical borders of the lower table run from 450 to 600, again at the current x on every
        ' pass.
        e.Graphics.DrawLine(Pens.Black, VarPos, 450, VarPos, 600)   ' Zeilen unterer Block beginnt hier 
      Next

      ' Zeilen aufbauen

      ' hier zwei zusätzliche Spalten für diese spezielle Formatierung
      ' um die Überschrift Feste Vorgabe zu ermöglichen 
      ' ##########################################################

      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 450, VarPos, 450)
      ' Horizontal dividers of the lower block at 490, 530 and 570, between its top at 450 and its
      ' bottom at 600.
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 490, VarPos, 490)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 530, VarPos, 530)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 570, VarPos, 570)
      e.Graphics.DrawLine(Pens.Black, TabRechts - 50, 600, VarPos, 600)
      e.Graphics.DrawLine(Pens.Black, 50, 450, 50, 600)


      ' Row titles for the lower table, using the same layout as the upper one shifted down.
      nachricht.DrawString(GetTerm("Bezeichnung"), FontiKlein, Brushes.Black, 50, y_höhe - 10)
      nachricht.DrawString(GetTerm("beurteilung"), FontiKlein, Brushes.Black, 50, y_höhe + 30)
      nachricht.DrawString(Format(" %"), FontiKlein, Brushes.Black, 50, y_höhe + 70)
      nachricht.DrawString(GetTerm("Wichtung"), FontiKlein, Brushes.Black, 50, y_höhe + 110)

    End Using

  End Sub

  ''' <summary>
  ''' Builds the QR bitmap through reflection: loads the barcode assembly from the given file,
  ''' creates its BarcodeWriter, sets Format to QR_CODE and calls Write(String). The result is cast
  ''' with TryCast, so a non-Bitmap result gives Nothing, and a missing type or member throws to the
  ''' caller.
  ''' </summary>
  Friend Function CreateQrCodeDynamic(ByVal content As String, ByVal dllFile As FileInfo) As Bitmap
    Dim myAssembly As Assembly = Assembly.LoadFile(dllFile.FullName)
    Dim tBarcodeWriter As Type = myAssembly.GetType("ZXing.BarcodeWriter")
    Dim oBarcodeWriter As Object = myAssembly.[CreateInstance]("ZXing.BarcodeWriter")
    Dim tBarcodeFormat As Type = myAssembly.GetType("ZXing.BarcodeFormat")
    Dim oBarcodeFormatField As FieldInfo = tBarcodeFormat.GetField("QR_CODE")
    ' GetValue returns the boxed enum value; Int turns it into a number under Option Strict Off,
    ' and Enum.ToObject turns it back into a BarcodeFormat value that the property setter accepts.
    Dim formatValue As [Object] = Int(oBarcodeFormatField.GetValue(tBarcodeFormat))
    Dim oBarcodeFormat As [Object] = [Enum].ToObject(tBarcodeFormat, formatValue)
    Dim oFormatProperty As PropertyInfo = tBarcodeWriter.GetProperty("Format")
    oFormatProperty.SetValue(oBarcodeWriter, oBarcodeFormat, Nothing)
    Dim oWriteMethod As MethodInfo = tBarcodeWriter.GetMethod("Write", New Type() {GetType(String)})
    Dim oBitmap As [Object] = oWriteMethod.Invoke(oBarcodeWriter, New Object() {content})
    Return TryCast(oBitmap, Bitmap)
  End Function

  ''' <summary>
  ''' Opens the same help topic as the F1 key handler below.
  ''' </summary>
  Private Sub Hilfe_aufrufen()

    Call HTMLHelp_ShowTopic("stockbeurteilung.htm")

  End Sub
  ' Für die Hilfedatei wird der Hinweis für die HilfeTaste erzeugt
  ' <F1> mit Funktionstaste für Hilfe
  Private Sub frmStockBeurteilung_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    Dim KeyCode As Short = eventArgs.KeyCode
    Dim Shift As Short = eventArgs.KeyData \ &H10000
    ' F1 on the form opens the help topic directly through modHelpSystem.
    If KeyCode = System.Windows.Forms.Keys.F1 Then
      KeyCode = 0
      modHelpSystem.HTMLHelp_ShowTopic("stockbeurteilung.htm")
    End If
  End Sub



  Private Sub frmPruefgruppenDrucken_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    ' Grid layout is saved on each close, before the form is disposed.
    myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tablePruefDrucken.xml")
    e.Cancel = False
    If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
  End Sub


  Private Sub DGV_CellContentClick( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles DGV.CellContentClick

  End Sub

End Class
