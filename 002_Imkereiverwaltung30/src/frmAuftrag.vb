' Declares the designer-side part of the frmAuftrag form: it releases the designer's component
' container when the form is disposed, and it declares the toolbar buttons. It also holds the
' grid-settings, data-access and printing fields that the rest of the class shares. The
' print-state fields are kept at class level so that their values last between separate event
' calls.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.reportviewer.WinForms
Imports Microsoft.Office.Interop
Imports sev.OutBar



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAuftrag
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' components stays Nothing unless something assigns it, so the check avoids a null
            ' reference. When disposing is False (the finalizer path), the managed components are
            ' not touched.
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
    ''' The toolbar buttons are declared WithEvents so that Handles clauses elsewhere in the class
    ''' can bind their Click events without adding handlers by hand.
    ''' </summary>
    Friend WithEvents TSCancelP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirstP As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBackP As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNextP As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLastP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSDown As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSUp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSOptions As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These two are drop-down buttons, so the choices are offered through their drop-down items
    ''' rather than through a single click action.
    ''' </summary>
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSPrintWord As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSTexte As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLogo As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSArtikel As System.Windows.Forms.ToolStripButton

    Dim myDGVSettings As clsDGVSettings
    Dim myDGVSettingsPos As clsDGVSettings
    ''' <summary>
    ''' WithEvents lets the class handle events raised by this table adapter through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents mTA As clsDbIO.clsTableAdapter
    Private la As OleDbDataAdapter

    ''' <summary>
    ''' PrintDocument raises PrintPage once for each page. The handler therefore needs fields, not
    ''' locals, to remember where the previous page stopped.
    ''' </summary>
    Private WithEvents mPrintDocument As PrintDocument

    Private LagercheckTyp As Short

    Private PrintHead As String
    Private MyAuftrag As String
    Private summe As Single
    Private Endsumme As Single
    Private PosiSumme As Single
    Private MWSt As Single
    ''' <summary>
    ''' These counters live at class level because their values must carry over from one PrintPage
    ''' event to the next.
    ''' </summary>
    Private mDocCounter As Integer
    Private mPageCounter As Integer
    Private mNumPagesToPrint As Integer
    Private mNumRowsToPrint As Integer
    Private mZeilenzähler As Integer
    Private DruckModus As Short
    Private zeilenhöhe As Single
    Dim i As Short

    'übernimmt die Text für Druck (oben und unten)
    Private strPageNum As String

End Class
