' Designer-side part of the address form class: it releases the form's component container on
' disposal and declares the form's controls and private state. The controls are WithEvents fields,
' so handlers elsewhere in the class attach to them with Handles clauses. The private fields are
' instance state that every method of the partial class can share: a command string, grid
' settings, a table adapter, a flag and several counters.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports Microsoft.Office.Interop
Imports System.drawing.printing.printdocument
Imports Microsoft.Office.Interop.Word
Imports Imkereiverwaltung_3._0.frmMain


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdressen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' The container is disposed only when disposing is True, meaning the call came from
            ' Dispose rather than the finalizer, and only if it was created; managed objects must
            ' not be touched during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each control; assigning a new instance to the field
    ''' moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtZuechterKurz As System.Windows.Forms.TextBox
    Friend WithEvents lblZuechterKurz As System.Windows.Forms.Label
    Friend WithEvents txtLiefernr As System.Windows.Forms.TextBox
    Friend WithEvents txtKundenNr As System.Windows.Forms.TextBox
    Friend WithEvents lblLiefernr As System.Windows.Forms.Label
    Friend WithEvents lblKundennr As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSListen As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSDown As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSUp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSInternet As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkInspektor As System.Windows.Forms.CheckBox

    Private STRBefehl1 As String
    Private myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' Declared WithEvents so the class can handle the adapter's events with Handles clauses, the
    ''' same way as the controls.
    ''' </summary>
    Private WithEvents mTA As clsDbIO.clsTableAdapter
    Private Alle As Boolean
    ''' <summary>
    ''' These counters are fields rather than locals, so their values persist between separate
    ''' method or event calls on the form.
    ''' </summary>
    Private mDocCounter As Integer
    Private mPageCounter As Integer
    Private mNumPagesToPrint As Integer
    Private mNumRowsToPrint As Integer
    Private mZeilenzähler As Integer

End Class
