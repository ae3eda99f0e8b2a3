' Holds the designer-managed part of a Windows Forms form: its disposal logic, the fields for its
' toolbar buttons, separators and a second toolbar, and a few private state fields. Dispose frees
' the designer's component container before the base form cleans up. The WithEvents declarations
' let methods of the class handle these controls' events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFahrzeuge
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' Components are released only on explicit disposal (disposing True), and the
            ' container stays Nothing when the designer never created one.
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
    ''' WithEvents fields like these can be rebound at run time, and any Handles clauses follow the
    ''' new instance.
    ''' </summary>
    Friend WithEvents Sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSKosten As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sep2 As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents TStripKosten As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeuK As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSaveK As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancelK As System.Windows.Forms.ToolStripButton
    Friend WithEvents Seperator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSCar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Seperator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirstK As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBackK As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNextK As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLastK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Two separate instances of the same settings type, so each keeps its own state.
    ''' </summary>
    Private myDGVSettings As clsDGVSettings
    Private myDGVSettingsKost As clsDGVSettings

    Private la As System.Data.OleDb.OleDbDataAdapter


    Private STRBefehl1 As String
    Private Alle As Boolean
    Private maxbreite As Integer
    Private KennZeichen As String


End Class
