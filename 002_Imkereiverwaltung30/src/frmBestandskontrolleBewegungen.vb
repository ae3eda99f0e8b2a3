' Keeps a grid's layout across openings of this form by reading its settings from an XML file in
' the settings object's base directory on load and writing them back to the same file on closing.
Imports System.Data.OleDb

Public Class frmBestandskontrolleBewegungen
    Private myDGVSettings As clsDGVSettings

    Private Sub frmBestandskontrolleBewegungen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Bound to the grid first, because both the read on load and the write on closing go
        ' through this object.
        myDGVSettings = New clsDGVSettings(DGVStandBewegung)

        Form_in_Form_bringen(Me)

        DataGrid_einrichten(DGVStandBewegung, 35, 35)

        ' Runs after the grid setup call, so the saved settings are applied last.
        Me.myDGVSettings.ReadDGVSettings(Me.myDGVSettings.GetBaseDirectory & "BestandskontrolleBewegungen.xml")

    End Sub

    Private Sub frmBestandskontrolleBewegungen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saved before disposal is queued, while the grid still exists.
        Me.myDGVSettings.WriteDGVSettings(Me.myDGVSettings.GetBaseDirectory & "BestandskontrolleBewegungen.xml")
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        e.Cancel = False

    End Sub
End Class
