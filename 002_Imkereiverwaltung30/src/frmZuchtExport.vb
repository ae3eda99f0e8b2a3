Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel

''' <summary>
''' Export des Zuchtbuchs: die Zeilen des Jahres-Tabs von frmZuchtbuch (oder "Alle") als Excel-Datei
''' (wie frmPruefgruppenDrucken.Excel_Ausgabe) oder als Textdatei in MyExcelPath.
''' </summary>
Public Class frmZuchtExport

    ''' <summary>
    ''' Either "Alle" or the text of the tab selected in frmZuchtbuch when the form loaded; it picks
    ''' the rows to export and forms part of the file name.
    ''' </summary>
    Private Jahr As String

    Private Sub frmZuchtExport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMenuCaption("mnuzuchtbuch") & " >> Export"
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.Text = Terms.GetTerm("exit")
        ' Read from the default instance of frmZuchtbuch, so that form must have a selected tab. A
        ' tab other than "Alle" must carry a text that matches J1A values.
        Jahr = frmZuchtbuch.TabControl1.SelectedTab.Text
        lblJahr.Text = GetMenuCaption("mnuzuchtbuch") & " : " & Jahr
        lblDateipfad.Text = MyExcelPath
    End Sub

    ''' <summary>
    ''' One handler serves all four toolbar buttons, telling them apart by their late-bound Name.
    ''' </summary>
    Private Sub TSExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSExcel.Click, TSText.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSExcel"
                Zuchtbuch_exportieren(True)
            Case "TSText"
                Zuchtbuch_exportieren(False)
            Case "TSHelp"
                HTMLHelp_ShowTopic("zuchtbuch.htm")
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    Private Sub Zuchtbuch_exportieren(ByVal AlsExcel As Boolean)
        ' "Alle" drops the WHERE clause. Otherwise the single positional "?" is bound to Jahr on
        ' the next line, and the rows are ordered by NR1A.
        Dim la As New OleDbDataAdapter("Select * from Zuchtbuch" & If(Jahr = "Alle", "", " Where J1A = ?") & " Order by NR1A", mCnn)
        If Jahr <> "Alle" Then la.SelectCommand.Parameters.AddWithValue("?", Jahr)
        Dim ds As New DataSet
        la.Fill(ds, "Zuchtbuch")
        Dim dt As DataTable = ds.Tables("Zuchtbuch")
        My.Computer.FileSystem.CreateDirectory(MyExcelPath)
        ' MyExcelPath is joined without a separator, so it must end with one. For example, Jahr
        ' "2023" as text gives "…Zuchtbuch_2023.txt".
        Dim Datei As String = MyExcelPath & "Zuchtbuch_" & Jahr & If(AlsExcel, ".xls", ".txt")
        ' An older export of the same year is deleted first, so each run replaces it.
        If My.Computer.FileSystem.FileExists(Datei) Then My.Computer.FileSystem.DeleteFile(Datei)
        If AlsExcel Then
            Dim xlApp As excel.Application = CType(CreateObject("Excel.Application"), excel.Application)
            Dim xlSheet As excel.Worksheet = CType(xlApp.Workbooks.Add().Worksheets(1), excel.Worksheet)
            xlSheet.Name = "Zuchtbuch"
            ' Column 0 is skipped, as in the text branch. dt column c goes to Excel column c, with
            ' its name in row 1.
            For c As Integer = 1 To dt.Columns.Count - 1
                xlSheet.Cells(1, c) = dt.Columns(c).ColumnName
                For r As Integer = 0 To dt.Rows.Count - 1
                    ' Row r of the table lands in Excel row r + 2, below the header.
                    xlSheet.Cells(r + 2, c) = dt.Rows(r)(c)
                Next
            Next
            xlSheet.SaveAs(Datei)
            ' The saved workbook is left open in a visible Excel instance.
            xlApp.Visible = True
        Else
            ' Textdatei: eine Zeile je Königin, Felder durch Tabulator getrennt
            Using w As New IO.StreamWriter(Datei, False, System.Text.Encoding.UTF8)
                w.WriteLine(String.Join(vbTab, dt.Columns.Cast(Of DataColumn).Skip(1).Select(Function(s) s.ColumnName)))
                For Each r As DataRow In dt.Rows
                    ' Null fields become empty strings, so each line keeps one tab between every
                    ' pair of fields.
                    w.WriteLine(String.Join(vbTab, r.ItemArray.Skip(1).Select(Function(v) CStr(If(IsDBNull(v), "", v)))))
                Next
            End Using
        End If
        ' Shows the written path and the number of exported rows.
        lblDateipfad.Text = Datei & "  (" & dt.Rows.Count & " " & Terms.GetTerm("datensätze") & ")"
    End Sub

    Private Sub frmZuchtExport_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("zuchtbuch.htm")
    End Sub

    Private Sub frmZuchtExport_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' beim nächsten Aufruf frisch laden
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
