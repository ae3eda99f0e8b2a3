''' <summary>
''' Keeps the column order, width and visibility of a DataGridView in an XML file.
''' </summary>
Public Class clsDGVSettings

    Private ReadOnly DGV As DataGridView

    Public Sub New(ByVal Grid As DataGridView)
        DGV = Grid
    End Sub

    ''' <summary>The folder of the layout files, ending in a separator.</summary>
    Public Function GetBaseDirectory() As String
        Return My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Settings\"
    End Function

    ''' <summary>
    ''' Applies a stored layout. A missing or unreadable file and columns the grid does not have are
    ''' skipped, so the layout set by the form stays.
    ''' </summary>
    Public Sub ReadDGVSettings(ByVal Datei As String)
        If Not IO.File.Exists(Datei) Then Exit Sub
        Try
            Dim Stelle As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            For Each s In XElement.Load(Datei).Elements("Spalte")
                If Not DGV.Columns.Contains(s.@Name) Then Continue For
                DGV.Columns(s.@Name).Width = CInt(s.@Breite)
                DGV.Columns(s.@Name).Visible = CBool(s.@Sichtbar)
                Stelle(s.@Name) = CInt(s.@Index)
            Next
            ' Stored columns go to their stored place, the others keep theirs. Each column in turn is
            ' moved to the end: Mono renumbers after every change and breaks ties at random, so it
            ' gets Count; .NET only takes Count - 1.
            For Each c In DGV.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(x) If(Stelle.ContainsKey(x.Name), Stelle(x.Name), x.DisplayIndex)).ToList()
                Try
                    c.DisplayIndex = DGV.Columns.Count
                Catch ex As ArgumentOutOfRangeException
                    c.DisplayIndex = DGV.Columns.Count - 1
                End Try
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Sub WriteDGVSettings(ByVal Datei As String)
        ' Den Ordner legt Pfade_abfragen beim Start an; bis dahin wird nichts gespeichert.
        If Not IO.Directory.Exists(GetBaseDirectory()) Then Exit Sub
        Dim x As New XElement("Spalten")
        For Each c As DataGridViewColumn In DGV.Columns
            x.Add(New XElement("Spalte", New XAttribute("Name", c.Name), New XAttribute("Index", c.DisplayIndex),
                               New XAttribute("Breite", c.Width), New XAttribute("Sichtbar", c.Visible)))
        Next
        x.Save(Datei)
    End Sub

End Class
