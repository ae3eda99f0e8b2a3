Imports System.Data.OleDb

''' <summary>
''' Reads a table for the forms. Nothing is written back through it; changes go through explicit SQL.
''' </summary>
Public Module clsDbIO

    ''' <summary>
    ''' SELECT * FROM Tabelle; with Alle = True only the rows where IDCode equals Clickcode. Clickcode
    ''' comes as a number, as 'text' (MyString), as True/False or as plain text; it is bound as a
    ''' parameter. ConflictOption and the fourth argument play no part, as nothing is saved.
    ''' </summary>
    Public Function GetTableAdapter(ByVal conn As OleDbConnection, ByVal Tabelle As String, ByVal Konflikt As ConflictOption, ByVal Aktualisieren As Boolean,
                                    Optional ByVal Alle As Boolean = False, Optional ByVal IDCode As String = "", Optional ByVal Clickcode As String = "") As clsTableAdapter
        Dim Befehl As New OleDbCommand("SELECT * FROM [" & Tabelle & "]" & If(Alle, " WHERE [" & IDCode & "] = ?", ""), conn)
        Clickcode &= ""
        If Clickcode.Length > 1 AndAlso Clickcode.StartsWith("'") AndAlso Clickcode.EndsWith("'") Then Clickcode = Mid(Clickcode, 2, Clickcode.Length - 2)
        If Alle Then Befehl.Parameters.AddWithValue("?", Clickcode)
        Return New clsTableAdapter(New OleDbDataAdapter(Befehl), Tabelle)
    End Function

    Public Class clsTableAdapter

        Private ReadOnly mAdapter As OleDbDataAdapter
        Private ReadOnly mTabelle As String
        Private mBindingSource As BindingSource

        ''' <summary>When True, the filled rows cannot be edited through the BindingSource.</summary>
        Public Property [ReadOnly] As Boolean

        Public Sub New(ByVal Adapter As OleDbDataAdapter, ByVal Tabelle As String)
            mAdapter = Adapter
            mTabelle = Tabelle
        End Sub

        ''' <summary>
        ''' Fills the table anew; False (and the BindingSource unchanged) on error. The connection is
        ''' opened and closed only if it was closed, as callers share Terms.mCnn.
        ''' </summary>
        Public Function FillTable() As Boolean
            Try
                Dim ds As New DataSet
                mAdapter.Fill(ds, mTabelle)
                Dim dt As DataTable = ds.Tables(mTabelle)
                dt.DefaultView.AllowEdit = Not [ReadOnly]
                mBindingSource = New BindingSource(dt, "")
                Return True
            Catch ex As Exception
                Console.Error.WriteLine("FillTable " & mTabelle & ": " & ex.Message)
                Return False
            End Try
        End Function

        ''' <summary>Over the table's DefaultView, so Find, Current and the Move methods work.</summary>
        Public ReadOnly Property BindingSource As BindingSource
            Get
                Return mBindingSource
            End Get
        End Property
    End Class

End Module
