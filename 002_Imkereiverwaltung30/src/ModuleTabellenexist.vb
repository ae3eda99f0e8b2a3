''' <summary>
''' Checks whether a column exists by selecting it from the table through the shared connection mCnn
''' and treating any failure as absence. The call opens and closes mCnn itself, so an already open
''' connection makes Open throw and the result False.
''' </summary>
Module ModuleTabellenexist

    Public Sumse4 As String = "87E898"
    Public Mike1 As String = "I2"

    Public Verend As String = "ojft"

    Public Function dbFieldExists(ByRef Table As String, ByRef FieldName As String) As Boolean

        Try

            ' A name containing ] would end the bracketed identifier early, so it is reported as
            ' missing without querying.
            If InStr(FieldName, "]") > 0 Then Return False

            Dim sSql As String = "SELECT [" & FieldName & "] FROM " & Table

            Dim cmd As New OleDb.OleDbCommand(sSql, mCnn)
            mCnn.Open()
            cmd.ExecuteNonQuery()
            If (mCnn.State And ConnectionState.Open) = ConnectionState.Open Then
                mCnn.Close()
                Return True
            Else
                mCnn.Close()
                Return False
            End If
        Catch ex As Exception
            mCnn.Close()
            Return False
        End Try

    End Function
End Module
