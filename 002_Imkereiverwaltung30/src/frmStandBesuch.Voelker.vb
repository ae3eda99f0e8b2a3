Partial Public Class frmStandBesuch

    ' Besuchsdatum als Stocktermin des Volks VolkID (Zeile aus getStocktermine): neue Zeile oder Update
    Private Sub Updaten_Stocktermine()
        Dim Felder(,) As Object = {{chkDurchsicht, "Durchsicht"}, {chkReinigungsflug, "Reinigungsflug"}, {chkHonigraum, "Honigaufsatz"},
                                   {chkTrenngitter, "Trenngitteram"}, {chkKönigintauschen, "Königinwechsel"}}
        Dim Spalten As New List(Of String)
        For i = 0 To Felder.GetUpperBound(0)
            If Felder(i, 0).Checked Then Spalten.Add(Felder(i, 1))
        Next
        If Spalten.Count = 0 Then Exit Sub
        Dim Werte As New List(Of Object)(Spalten.Select(Function(s) CObj(txtDatum.Text)))
        If BindingSourceStocktermine.Count = 0 Then
            Make_My_New_Id()
            Werte.InsertRange(0, {MyNewID, VolkID, GJahr})
            SQL = "INSERT INTO Stocktermine (ID,VolkID,Jahr," & String.Join(",", Spalten) & ") VALUES (?,?,?" & String.Concat(Spalten.Select(Function(s) ",?")) & ")"
        Else
            Werte.Add(BindingSourceStocktermine.Current("ID"))
            SQL = "UPDATE Stocktermine SET " & String.Join("=?,", Spalten) & "=? WHERE ID = ?"
        End If
        If mCnn.State And ConnectionState.Open Then mCnn.Close()
        Dim cmd As New OleDb.OleDbCommand(SQL, mCnn)
        For Each Wert In Werte
            cmd.Parameters.AddWithValue("?", Wert)
        Next
        mCnn.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            mCnn.Close()
        End Try
    End Sub

End Class
