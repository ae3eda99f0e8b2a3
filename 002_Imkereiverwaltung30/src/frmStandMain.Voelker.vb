Partial Public Class frmStandMain

    ' Völker auf dem angezeigten Stand anlegen (wie frmVölkerErstellen_aktivieren im Standbesuch)
    Private Sub VölkerErstellen_aktieren()
        KommeVomStand = True
        Cursor = Cursors.WaitCursor
        frmVölkerErstellen.ShowDialog()
        Get_Völker()
        Cursor = Cursors.Default
    End Sub

    ' Völkerliste des angezeigten Standes über frmDrucken (wie Stock_Drucken_Typ der Stockkarte)
    Private Sub Drucken_Völkerliste()
        DruckAusrichtung = True
        SQL = "select VolkID,Stand,Beutenkennung,Beutentyp,Wabenmass,Rasse,Zeichenfarbe,Zeichennummer,ErsteEilage from Stockkarten WHERE inaktiv = False AND StandID = " & CInt(BSStand.Current("StandID")) & " Order by VolkID"
        DruckTabelle = "Stockkarten"
        DruckReport = "Report_Völker_nach_Stand.rdlc"
        frmDrucken.Show()
    End Sub

End Class
