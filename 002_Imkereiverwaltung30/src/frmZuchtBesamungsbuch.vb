' Dispose cleanup and field declarations for a form whose toolbar, print components and status
' label are declared as WithEvents fields, so handler methods can attach to their events through
' Handles clauses. Plain fields hold the remaining form state, and the Dispose override frees the
' components container before handing off to the base form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZuchtBesamungsbuch
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components container
        ' throws, so the form's own handle is still released.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not
            ' from a finalizer, and is skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnAdressen As System.Windows.Forms.Button
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Stays Nothing until some code assigns it, so any use before then would raise a
    ''' NullReferenceException.
    ''' </summary>
    Private myDGVSettings As clsDGVSettings

    ''' <summary>
    ''' Dim at class level makes these fields Private; the String starts as Nothing and the Boolean
    ''' as False.
    ''' </summary>
    Dim STRBefehl1 As String
    Dim Alle As Boolean
    Dim maxbreite As Integer
    ''' <summary>
    ''' One Dim declares all three as Integer, each starting at 0.
    ''' </summary>
    Dim VonPos, BisPos, MengePos As Integer


    ''' <summary>
    ''' Each new form instance starts these counters at 0.
    ''' </summary>
    Dim mDocCounter As Integer
    Dim mPageCounter As Integer
    Dim mNumPagesToPrint As Integer
    Dim mNumRowsToPrint As Integer
    Dim mZeilenzähler As Integer
End Class
