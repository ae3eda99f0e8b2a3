' Prints the stock cards of this form, opens the help topic on F1 and tidies up when the form
' closes. Stock_Drucken_Typ builds a query from a type code, puts it and the table and report
' names into shared variables, then shows the print form. A separate PrintPage handler draws a
' notes page. On closing, the grid layouts are saved and the event link to the shared stock
' binding source is removed before the form is disposed.
Imports Imkereiverwaltung_3._0.modHelpSystem
Imports Microsoft.Office.Interop
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms

Partial Public Class frmStockkarte
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection string comes from mCnnStr when the form instance is created.
    ''' </summary>
    Private conn As New OleDb.OleDbConnection(mCnnStr)
    Private DataSetStock As New DataSet
    Private DataSetStocktermine As New DataSet
    Private DataSetStockDrucken As New DataSet

    Private NEU As Boolean = False
    Private CopY As Boolean = False
    ''' <summary>
    ''' Case 8 of Stock_Drucken_Typ filters on this value, which starts at 0.
    ''' </summary>
    Private Zeichenfarbe As Byte = 0
    Private von As Int32 = 1

    Private sf As New StringFormat
    Private myMenu, myMenuH As New ContextMenuStrip

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Drucken aus Stockkarte "
    ''' <summary>
    ''' Draws the hive label as a heading at (50,50) and the notes text below it at (55,150).
    ''' </summary>
    Private Sub PrintZusatzseite_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Using g As Graphics = e.Graphics
            g.DrawString(GetTerm("Bemerkung") & " - " & GetTerm("notiz") & " - Page - 2 >>> " & txtBeutenkennung.Text, FontiFett, Brushes.Black, 50, 50)
            g.DrawString(txtNotizen.Text, Fonti10, Brushes.Black, 55, 150)
        End Using
    End Sub

    ''' <summary>
    ''' Cases 1 to 4 put the type number itself into the WHERE clause, so Typ 3 gives
    ''' "...ErsteEilage,Typ from Stockkarten WHERE Typ= 3 Order by VolkID". A code outside 0 to 8
    ''' leaves SQL unchanged.
    ''' </summary>
    Public Sub Stock_Drucken_Typ(ByVal Typ As Short)
        DruckAusrichtung = True
        Dim SQLStock = "select VolkID,Stand,Beutenkennung,Beutentyp,Wabenmass,Rasse,Zeichenfarbe,Zeichennummer,"

        Select Case Typ
            Case 0
                SQL = SQLStock & "ErsteEilage from Stockkarten WHERE inaktiv = False  Order by VolkID"

            Case 1
                SQL = SQLStock & "ErsteEilage,Typ from Stockkarten WHERE Typ= " & Typ & " Order by VolkID"
            Case 2
                SQL = SQLStock & "ErsteEilage,Typ from Stockkarten WHERE Typ= " & Typ & " Order by VolkID"
            Case 3
                SQL = SQLStock & "ErsteEilage,Typ from Stockkarten WHERE Typ= " & Typ & " Order by VolkID"
            Case 4
                SQL = SQLStock & "ErsteEilage,Typ from Stockkarten WHERE Typ= " & Typ & " Order by VolkID"
            Case 5
                ' Cases 5 to 7 also select the flag column they filter on.
                SQL = SQLStock & "Zuchtvolk,ErsteEilage from Stockkarten WHERE Zuchtvolk = True  Order by VolkID"
            Case 6
                SQL = SQLStock & "Prüfvolk,ErsteEilage from Stockkarten WHERE Prüfvolk = True  Order by VolkID"
            Case 7
                SQL = SQLStock & "Drohnenvolk,ErsteEilage from Stockkarten WHERE Drohnenvolk = True  Order by VolkID"
            Case 8
                SQL = SQLStock & "ErsteEilage from Stockkarten WHERE Zeichenfarbe= " & Zeichenfarbe & " Order by VolkID"
        End Select

        ' SQL, DruckTabelle and DruckReport are all set before frmDrucken is shown.
        DruckTabelle = "Stockkarten"
        DruckReport = "Report_Alle_Völker.rdlc"

        frmDrucken.Show()
    End Sub

#End Region

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("stockkarte.htm")
    End Sub
    Private Sub frmStockkarte_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
    Handles MyBase.KeyDown
        Dim KeyAscii As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        ' Key code 112 is F1.
        If KeyAscii = 112 Then
            KeyAscii = 0
            Call Hilfe_aufrufen()
        End If

    End Sub

    Private Sub frmStockkarte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
    Handles MyBase.FormClosing
        myDGVSettingsFutter.WriteDGVSettings(myDGVSettingsFutter.GetBaseDirectory & "tableStockFutter.xml")
        myDGVSettingsKrankheit.WriteDGVSettings(myDGVSettingsKrankheit.GetBaseDirectory & "tableStockKrankheit.xml")
        myDGVSettingsHonig.WriteDGVSettings(myDGVSettingsHonig.GetBaseDirectory & "tableStockHonig.xml")
        KommeVomStandBesuch = False
        KommeVonVisualisierung = False
        ' Terms.BSStock is shared and can outlive this form. Without this line, its position
        ' changes would still call a handler on the disposed form.
        RemoveHandler Terms.BSStock.PositionChanged, AddressOf BSStock_PositionChanged
        Dispose()
        CloseMyConnect()
    End Sub

End Class
