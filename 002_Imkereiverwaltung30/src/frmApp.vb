Imports System.Data.OleDb

''' <summary>
''' Einfacher Datenaustausch mit der Imker-App über Dateien in den Ordnern My.Settings.AppExportPath und
''' AppImportPath: Export schreibt die aktiven Völker in Voelker.txt, Import liest Voelker.txt in die Tabelle,
''' Übernehmen schreibt Beutenkennung, Zargen, Brut- und Honigwaben in die Stockkarten.
''' Format wie bei frmAppPro: Sätze durch "~", Felder durch "|", ein leeres Feld als " ".
''' </summary>
Public Class frmApp
    Private Const Datei As String = "Voelker.txt"
    ''' <summary>
    ''' The order of these names sets the field order of each exported record and the column order
    ''' for the import. The import cuts records every eight fields, and the update step reads the
    ''' columns by name.
    ''' </summary>
    Private ReadOnly Spalten() As String = {"VolkID", "StandID", "Stand", "Beutenkennung", "Typ", "Zargenzahl", "Brutwaben", "Honigwaben"}
    ''' <summary>
    ''' Holds the last imported table. Voelker_uebernehmen does nothing until an import has filled
    ''' it.
    ''' </summary>
    Private DT As DataTable

    Private Sub frmApp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblImport.Text = GetTerm("Import") & " - " & GetTerm("pfad")
        lblExport.Text = GetTerm("Export") & " - " & GetTerm("pfad")
        TSHandyImport.Text = GetTerm("Import")
        TSHandyExport.Text = GetTerm("Export")
        TSSave.Text = GetTerm("uebernehmen")
        TSHelp.Text = GetTerm("help")
        TSExit.Text = GetTerm("exit")
        ' Ohne Einstellung liegen die Dateien in Eigene Dokumente.
        If My.Settings.AppImportPath = "" Then My.Settings.AppImportPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If My.Settings.AppExportPath = "" Then My.Settings.AppExportPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        txtImportPath.Text = My.Settings.AppImportPath
        txtExportPath.Text = My.Settings.AppExportPath
    End Sub

    ''' <summary>
    ''' All five toolbar buttons share this handler. The text boxes are copied into the settings
    ''' before any action, so the export and the import use whatever paths are typed at that moment.
    ''' </summary>
    Private Sub TSHandyImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSHandyImport.Click, TSHandyExport.Click, TSSave.Click, TSHelp.Click, TSExit.Click
        My.Settings.AppImportPath = txtImportPath.Text
        My.Settings.AppExportPath = txtExportPath.Text
        Select Case sender.name
            Case "TSHandyExport" : Voelker_exportieren()
            Case "TSHandyImport" : Voelker_importieren()
            Case "TSSave" : Voelker_uebernehmen()
            Case "TSHelp" : HTMLHelp_ShowTopic("apppro.htm")
            Case "TSExit" : Close()
        End Select
    End Sub

    Sub Voelker_exportieren()
        Dim DS As New DataSet
        ' Only active colonies are exported. Their fields come out in the order of Spalten.
        Dim la As New OleDbDataAdapter("select " & String.Join(",", Spalten) & " from Stockkarten WHERE inaktiv=false", mCnnStr)
        la.Fill(DS, "Stockkarten")
        DGVApp.DataSource = DS.Tables("Stockkarten")
        Dim Saetze = From r In DS.Tables("Stockkarten").Rows.Cast(Of DataRow)()
                     Select String.Join("|", r.ItemArray.Select(Function(w) If(Trim(w.ToString) = "", " ", w.ToString.Replace("|", " ").Replace("~", " "))))
        IO.File.WriteAllText(IO.Path.Combine(txtExportPath.Text, Datei), String.Join("~", Saetze))
    End Sub

    ''' <summary>
    ''' Wie in frmAppPro werden alle Felder hintereinander gelesen und je Spalten.Length zu einem Volk;
    ''' ein unvollständiger letzter Satz fällt weg.
    ''' </summary>
    Sub Voelker_importieren()
        Dim Pfad As String = IO.Path.Combine(txtImportPath.Text, Datei)
        If Not IO.File.Exists(Pfad) Then
            MessageBox.Show(Pfad, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Both separators are split at once, so the file becomes one flat list of fields with the
        ' record boundaries lost.
        Dim Felder() As String = IO.File.ReadAllText(Pfad).Split(New String() {"~", "|"}, StringSplitOptions.RemoveEmptyEntries)
        DT = New DataTable
        For Each s In Spalten
            DT.Columns.Add(s)
        Next
        ' For example, 17 fields give t = 0 and 8, since 16 is above 17 - 8 = 9. That makes two
        ' records, and the single leftover field is ignored.
        For t As Integer = 0 To Felder.Length - Spalten.Length Step Spalten.Length
            ' Trim turns the exported placeholder " " back into an empty string.
            DT.Rows.Add(Felder.Skip(t).Take(Spalten.Length).Select(Function(f) Trim(f)).ToArray)
        Next
        DGVApp.DataSource = DT
    End Sub

    Sub Voelker_uebernehmen()
        If DT Is Nothing Then Exit Sub
        ' One connection serves every row. If an update throws, the rows already written stay
        ' changed.
        Using c As New OleDbConnection(mCnnStr)
            c.Open()
            For Each r As DataRow In DT.Rows
                ' OleDb binds "?" by position, so the order of the parameters added below must
                ' match the SET list followed by WHERE.
                Dim cmd As New OleDbCommand("UPDATE Stockkarten SET Beutenkennung=?, Zargenzahl=?, Brutwaben=?, Honigwaben=? WHERE VolkID=?", c)
                cmd.Parameters.AddWithValue("?", r("Beutenkennung"))
                ' Val gives 0 for empty text and reads only the leading number. For example, "3a"
                ' becomes 3.
                cmd.Parameters.AddWithValue("?", Val(r("Zargenzahl")))
                cmd.Parameters.AddWithValue("?", Val(r("Brutwaben")))
                cmd.Parameters.AddWithValue("?", Val(r("Honigwaben")))
                cmd.Parameters.AddWithValue("?", Val(r("VolkID")))
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    Private Sub frmApp_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 opens the same help topic as the help button.
        If eventArgs.KeyCode = System.Windows.Forms.Keys.F1 Then HTMLHelp_ShowTopic("apppro.htm")
    End Sub

End Class
