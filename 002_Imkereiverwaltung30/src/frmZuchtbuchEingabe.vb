' The form's designer part: it disposes the component container and declares toolbar buttons, an
' image list and form-level fields for grid settings, an event-raising table adapter, a command
' string and flag values.
Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.clsCombobox

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZuchtbuchEingabe
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' Managed components are released only on explicit disposal, not when disposing is
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Königinnen_PNG As System.Windows.Forms.ImageList

    Private myDGVSettings As clsDGVSettings

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class react to the adapter's
    ''' events.
    ''' </summary>
    Dim WithEvents mTA As clsDbIO.clsTableAdapter
    Dim STRBefehl1 As String

    Dim Alle As Boolean
    Dim maxbreite As Integer
    Dim Paartyp As String

    Dim PaarArt As String
End Class
