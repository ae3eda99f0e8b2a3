' Declares the designer-generated half of a Windows Forms form: its control and binding-source
' fields, the disposal of its component container, and private working fields for the rest of the
' class. Importing the database I/O class lets its shared members be called here without
' qualification. Controls are declared WithEvents, so handlers elsewhere in the partial class can
' attach to them with Handles clauses. No working field has an initializer, so each starts at its
' type's default until other code assigns it.
Imports Imkereiverwaltung_3._0.clsDbIO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStandBesuch
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' when managed objects may already be gone; the null check covers a form that never
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still releases its handle and child controls even
            ' if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets other code in the same assembly reach these controls directly; with
    ''' WithEvents, assigning a new instance to a field moves its Handles-bound handlers to that
    ''' instance.
    ''' </summary>
    Friend WithEvents txtMengeneinheit As System.Windows.Forms.TextBox
    Friend WithEvents lblMengeneinheit As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkverteilenHonig As System.Windows.Forms.CheckBox
    Friend WithEvents chkverteilenVarroa As System.Windows.Forms.CheckBox
    Friend WithEvents chkverteilenFutter As System.Windows.Forms.CheckBox
    Friend WithEvents txtFutterPreis As System.Windows.Forms.TextBox
    Friend WithEvents chkFutterfest As System.Windows.Forms.CheckBox
    Friend WithEvents chkFutterFlüssig As System.Windows.Forms.CheckBox
    Friend WithEvents txtWartezeit As System.Windows.Forms.TextBox
    Friend WithEvents txtKostenAnwendung As System.Windows.Forms.TextBox
    Friend WithEvents txtKostenJe1000 As System.Windows.Forms.TextBox
    Friend WithEvents txtMengeHelp As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These binding sources are WithEvents, so their events, such as a change of current position,
    ''' can be handled in this class.
    ''' </summary>
    Friend WithEvents BindingSourceStocktermine As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceHonig As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radioAll As System.Windows.Forms.RadioButton
    Friend WithEvents radioAllWi As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkKrankheitsbehandlung As System.Windows.Forms.CheckBox
    Friend WithEvents lblkm As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSVisual As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSErnte As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVoelker As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSStandwechsel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSEinstellung As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Holds a clsDGVSettings instance; it stays Nothing until assigned.
    ''' </summary>
    Private myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' Dim at class level makes these fields Private; the connection and adapter stay Nothing until
    ''' assigned, so any use before then throws a NullReferenceException.
    ''' </summary>
    Dim conn As OleDb.OleDbConnection
    Dim la As OleDb.OleDbDataAdapter
    Dim STRBefehl As String
    Dim STRBefehl1 As String
    ''' <summary>
    ''' Boolean fields start as False.
    ''' </summary>
    Dim NEU As Boolean
    Dim ChangeStand As Boolean
    Dim MaxVölker As Integer
    Dim BUTTONCOUNT As Short
    ''' <summary>
    ''' Single fields start at 0 and keep only about seven significant digits, so long sums can lose
    ''' precision.
    ''' </summary>
    Dim SummeKm As Single
    Dim Stundensatz As Single
    Dim KmSatz As Single
    Dim Fahrtkosten As Single
    Dim Trotzdem As Boolean
    Dim VerteilenFutter As Boolean
    Dim VerteilenHonig As Boolean
    Dim VerteilenVarroa As Boolean
    ''' <summary>
    ''' String fields start as Nothing until assigned.
    ''' </summary>
    Dim Fahrzeug As String
    Dim Reinigungsflug As String
    Dim Trenngitter As String
    Dim Durchsicht As String
    Dim Honigraum As String
    Dim Honigmenge As Single
    Dim HonigmengeGesamt As Single
    Dim WiVölker As Short
    Dim VolkTyp As Short
    Dim VoteWi As Boolean
    Dim Tätigkeit As String
    ''' <summary>
    ''' Starts as Nothing; it must be created with New before any button can be added.
    ''' </summary>
    Private mButtonList As List(Of Button)
End Class
