' Declares a designer-generated partial Windows form with its toolbar buttons, labels, a text box,
' an OleDb data adapter and string fields, and releases its component container when the form is
' disposed.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZuchtKönigin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components of the form; Dispose releases it together with the
    ''' form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Dim myDGVSettings As clsDGVSettings

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents lblAbstammung_D As System.Windows.Forms.Label
    Friend WithEvents txtBuckiPedigree As System.Windows.Forms.TextBox
    Friend WithEvents lblPedigree As System.Windows.Forms.Label
    Friend WithEvents lblKennung As System.Windows.Forms.Label

    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSZuchtbuch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSRasse As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSInternet As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

    Dim la As OleDbDataAdapter
    Dim STRBefehl1 As String
    Dim Alle As Boolean
    Dim maxbreite As Integer
    Dim Toolmsg As String
    Dim myAdressZüchtername As String
    Dim myAdressZüchterNr As String
    Dim myAdressZüchterKurz As String
    Dim myLandesverband As String
    Dim myAdressLandesverbandNr As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even when components.Dispose throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; components stays Nothing when the form has none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
