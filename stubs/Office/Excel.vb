' Stand-in for Microsoft Excel (COM, ProgId "Excel.Application", Microsoft.Office.Interop.Excel;
' modVariablen.vb xlApp/xlBook/xlSheet, frmAdressen.Ausgabe.vb, frmInventar.vb, frmPruefgruppenDrucken.vb):
' keeps the cells the code writes; SaveAs writes them to the named file as CSV (";" between cells, UTF-8).
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")> Public Class Application
        Public Property Visible As Boolean

        Public ReadOnly Property Workbooks As Workbooks
            Get
                ' Each access gives a new, empty Workbooks object, so workbooks added earlier
                ' cannot be found through it again, unlike Excel, whose Workbooks lists every open
                ' workbook.
                Return New Workbooks With {.App = Me}
            End Get
        End Property
    End Class

    Public Class Workbooks
        Friend App As Application

        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim Mappe As New Workbook
            Mappe.Blaetter.Add(New Worksheet With {.Application = App})
            Return Mappe
        End Function
    End Class

    Public Class Workbook
        Friend Blaetter As New List(Of Worksheet)

        Public ReadOnly Property Worksheets(ByVal Index As Object) As Worksheet
            Get
                ' Only a number works as index here; a sheet name such as "Tabelle1" fails in
                ' CInt, whereas Excel also accepts the sheet's name.
                Return Blaetter(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public Application As Application
        Public Property Name As String = "Tabelle1"
        Friend Zellen As New Dictionary(Of Integer, Dictionary(Of Integer, Object)) ' row -> column -> value

        Public ReadOnly Property Cells As Range
            Get
                Return New Range With {.Blatt = Me}
            End Get
        End Property

        ' Rows and columns from 1 up to the last one written; empty cells stay empty.
        Public Sub SaveAs(ByVal Filename As String)
            Dim Spalten As Integer = 0, Text As New System.Text.StringBuilder
            For Each Zeile In Zellen.Values
                Spalten = Math.Max(Spalten, Zeile.Keys.Max)
            Next
            For r = 1 To If(Zellen.Count = 0, 0, Zellen.Keys.Max)
                For c = 1 To Spalten
                    Dim Wert As Object = New Range With {.Blatt = Me, .Zeile = r, .Spalte = c}.Value
                    Dim Feld As String = If(Wert Is Nothing OrElse TypeOf Wert Is DBNull, "", CStr(Wert))
                    If Feld.IndexOfAny((";""" & vbCrLf).ToCharArray) >= 0 Then Feld = """" & Feld.Replace("""", """""") & """"
                    Text.Append(If(c > 1, ";", "") & Feld)
                Next
                Text.Append(vbCrLf)
            Next
            IO.File.WriteAllText(Filename, Text.ToString, System.Text.Encoding.UTF8)
        End Sub
    End Class

    ' Cells: "xlSheet.Cells(r, c) = v" sets the value (default property), "xlSheet.Cells(r, c).Value" reads or sets it.
    Public Class Range
        Friend Blatt As Worksheet
        Friend Zeile, Spalte As Integer

        Default Public Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
            Get
                Return New Range With {.Blatt = Blatt, .Zeile = CInt(RowIndex), .Spalte = CInt(ColumnIndex)}
            End Get
            Set(ByVal value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                If Blatt.Zellen.ContainsKey(Zeile) AndAlso Blatt.Zellen(Zeile).ContainsKey(Spalte) Then Return Blatt.Zellen(Zeile)(Spalte)
                Return Nothing
            End Get
            Set(ByVal value As Object)
                If Not Blatt.Zellen.ContainsKey(Zeile) Then Blatt.Zellen(Zeile) = New Dictionary(Of Integer, Object)
                Blatt.Zellen(Zeile)(Spalte) = value
            End Set
        End Property
    End Class

End Namespace
