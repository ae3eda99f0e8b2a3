<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZuchtbuch
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DGVZA As System.Windows.Forms.DataGridView
    Friend WithEvents BSAnpaarung As System.Windows.Forms.BindingSource
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents JahrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BindingSourceGeschäftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents lblBesamung As System.Windows.Forms.Label
    Friend WithEvents lblInsel As System.Windows.Forms.Label
    Friend WithEvents lblLinienbelegstelle As System.Windows.Forms.Label
    Friend WithEvents lblRassebelegstelle As System.Windows.Forms.Label
    Friend WithEvents lblStandbegattung As System.Windows.Forms.Label
    Friend WithEvents lblunbegattet As System.Windows.Forms.Label
    Friend WithEvents VerwendungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerwendungSerieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblToleranz As System.Windows.Forms.Label
    Friend WithEvents ZuchtbuchEintragAendern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents radioNormal As System.Windows.Forms.RadioButton
    Friend WithEvents radioBuckfast As System.Windows.Forms.RadioButton
    Friend WithEvents chkcolored As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents Stammbaum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSChange As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSVerwendung As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSZuechter As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVerbaende As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBelegstation As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBesamung As System.Windows.Forms.ToolStripButton

    Private myDGVSettings As clsDGVSettings
    Private conn As System.Data.OleDb.OleDbConnection
    Private la As System.Data.OleDb.OleDbDataAdapter
    Private STRBefehl1 As String
    Private f As System.Windows.Forms.Form
    Private Alle As Boolean
    Private NEU As Boolean
    Private maxbreite As Integer
    Private rechnen As String()
    Private Colories As Boolean
    Private mDocCounter As Integer
    Private mPageCounter As Integer
    Private mNumPagesToPrint As Integer
    Private mNumRowsToPrint As Integer
    Private mZeilenzähler As Integer
    Private von As Integer
    Private i As Short
    Private mTitle As String
    Private myMenu As New System.Windows.Forms.ContextMenuStrip
End Class
