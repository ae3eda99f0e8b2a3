' Designer-generated part of a Windows Forms window that declares its print drop-down, text boxes,
' label, combo box and binding source, plus private fields for grid settings, data adapters and a
' command string, and releases its component container on disposal.
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop.Excel
Imports System.Data.Odbc
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZuchtserien
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' Components are released only on explicit disposal, not from the finalizer, and only
            ' when a container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents txtAbstammungB As System.Windows.Forms.TextBox
    Friend WithEvents lblBelegstelle As System.Windows.Forms.Label
    Friend WithEvents txtBelegstelle As System.Windows.Forms.ComboBox
    Friend WithEvents BSBelegstelle As System.Windows.Forms.BindingSource

    'Attribute
    Private myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this adapter's events.
    ''' </summary>
    Friend WithEvents mTA As clsDbIO.clsTableAdapter
    Private la As OleDb.OleDbDataAdapter
    Private STRBefehl1 As String
    Private maxbreite As Integer
    Private NameOfWeekday As String
    Private TestWert As Integer

    'Variable

End Class
