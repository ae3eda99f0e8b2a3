' Stand-in for Microsoft Word (COM, ProgId "Word.Application", Microsoft.Office.Interop.Word; the order
' document of frmAuftrag, Worddoc_fuellen): keeps the text written into bookmarks, tables and the content
' in the order it enters the document; SaveAs writes it to the named file as plain text (UTF-8), a table
' row a line with its cells separated by tabs. The template is not read, so every bookmark asked for exists.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Word

    <ProgId("Word.Application")> Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Documents As New Documents

        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Documents
        Public Function Add(Optional ByVal Template As Object = Nothing) As Document
            Return New Document
        End Function

        Public Function Open(ByVal FileName As Object) As Document
            Return New Document
        End Function
    End Class

    Public Class Document
        Friend Teile As New List(Of Object) ' Range or Table, in document order
        Public ReadOnly Property Bookmarks As New Bookmarks With {.Dokument = Me}
        Public ReadOnly Property Tables As New Tables With {.Dokument = Me}

        Public ReadOnly Property Content As Range
            Get
                Return New Range With {.Dokument = Me}
            End Get
        End Property

        Public Sub SaveAs(ByVal FileName As Object, Optional ByVal FileFormat As Object = Nothing)
            IO.File.WriteAllText(CStr(FileName), Content.Text, System.Text.Encoding.UTF8)
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Range
        Friend Dokument As Document ' set for the whole document's Content only
        Private mText As String = ""

        Public Property Text As String
            Get
                If Dokument Is Nothing Then Return mText
                Return String.Concat(Dokument.Teile.Select(Function(t) If(TypeOf t Is Range, CType(t, Range).Text & vbCrLf, CType(t, Table).Text)))
            End Get
            Set(ByVal value As String)
                If Dokument Is Nothing Then mText = value : Return
                Dokument.Teile.Clear()
                Dokument.Teile.Add(New Range With {.mText = value})
            End Set
        End Property
    End Class

    Public Class Bookmarks
        Friend Dokument As Document
        Private Marken As New Dictionary(Of String, Bookmark)(StringComparer.OrdinalIgnoreCase)

        Public Function Exists(ByVal Name As String) As Boolean
            Return True
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Object) As Bookmark
            Get
                If Not Marken.ContainsKey(CStr(Index)) Then
                    Marken(CStr(Index)) = New Bookmark
                    Dokument.Teile.Add(Marken(CStr(Index)).Range)
                End If
                Return Marken(CStr(Index))
            End Get
        End Property
    End Class

    Public Class Bookmark
        Public ReadOnly Property Range As New Range
    End Class

    Public Class Tables
        Friend Dokument As Document

        ' The table goes where the range is (after a bookmark's text), else at the end.
        Public Function Add(ByVal Range As Range, ByVal NumRows As Integer, ByVal NumColumns As Integer) As Table
            Dim Tabelle As New Table With {.Zeilen = NumRows, .Spalten = NumColumns}, i As Integer = Dokument.Teile.IndexOf(Range)
            Dokument.Teile.Insert(If(i < 0, Dokument.Teile.Count, i + 1), Tabelle)
            Return Tabelle
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Table
            Get
                Return Dokument.Teile.OfType(Of Table)().ElementAt(Index - 1)
            End Get
        End Property
    End Class

    Public Class Table
        Friend Zeilen, Spalten As Integer
        Private Zellen As New Dictionary(Of String, Cell) ' "row,column" -> cell

        Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
            Zeilen = Math.Max(Zeilen, Row) : Spalten = Math.Max(Spalten, Column)
            If Not Zellen.ContainsKey(Row & "," & Column) Then Zellen(Row & "," & Column) = New Cell
            Return Zellen(Row & "," & Column)
        End Function

        Friend ReadOnly Property Text As String
            Get
                Dim s As New System.Text.StringBuilder
                For r = 1 To Zeilen
                    For c = 1 To Spalten
                        s.Append(If(c > 1, vbTab, "") & If(Zellen.ContainsKey(r & "," & c), Zellen(r & "," & c).Range.Text, ""))
                    Next
                    s.Append(vbCrLf)
                Next
                Return s.ToString
            End Get
        End Property
    End Class

    Public Class Cell
        Public ReadOnly Property Range As New Range
    End Class

End Namespace
