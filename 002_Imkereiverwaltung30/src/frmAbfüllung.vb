' Declares the designer-managed part of a Windows Forms form: a text box, a group box, a label, a
' check box, a toolbar with navigation, print and exit buttons, and three binding sources. It also
' declares private state for later form logic: an OleDb connection and adapter, an event-raising
' table adapter, mode flags and Single-valued quantities. Dispose releases the designer component
' container before the base form cleanup.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Excel
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAbfüllung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form disposal still runs if disposing the component
        ' container throws.
        Try
            ' Components are only released on explicit disposal, not from the finalizer path; the
            ' container stays Nothing when the designer added no components, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtSorteID As System.Windows.Forms.TextBox
    Friend WithEvents GroupLose As System.Windows.Forms.GroupBox
    Friend WithEvents txtChargeTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblGewichtCharge As System.Windows.Forms.Label
    Friend WithEvents BSLose As System.Windows.Forms.BindingSource
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSEtiketten As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents lblSorteCharge As System.Windows.Forms.Label
    Friend WithEvents chkabgefüllt As System.Windows.Forms.CheckBox
    Friend WithEvents BSVorgabe As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSArtikelEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents BSAnzeige As System.Windows.Forms.BindingSource

    Dim myDGVSettings As clsDGVSettings

    Dim conn As OleDbConnection
    Dim la As OleDbDataAdapter

    ''' <summary>
    ''' WithEvents lets other parts of the class handle this adapter's events with Handles clauses
    ''' once it is assigned.
    ''' </summary>
    Private WithEvents mTA As clsDbIO.clsTableAdapter

    Dim STRBefehl1 As String
    Dim Alle As Boolean
    Dim NEU As Boolean
    Dim maxbreite As Integer
    Dim Schleuderbuchung As Boolean
    Dim Abfuellbuchung As Boolean

    Dim Artikelgruppe As String

    Dim AbfuellID As Integer
    ''' <summary>
    ''' Single keeps about seven significant digits, so prices, amounts and kilogram values such as
    ''' 0.1 are stored only approximately.
    ''' </summary>
    Dim preis As Single
    Dim menge As Single
    Dim wert As Single
    Dim mengekg As Single

    ''' <summary>
    ''' Short limits this value to the range -32768 to 32767.
    ''' </summary>
    Dim tabbi As Short

    ''' <summary>
    ''' Unlike the other fields, this context menu is created with the form and starts with no
    ''' items.
    ''' </summary>
    Dim myMenu As New ContextMenuStrip
End Class
