' Partial Windows Forms class for the frmArtikel form that declares its toolbar, check boxes,
' account controls and binding sources, plus the private state fields the form's logic uses. The
' constructor builds the controls through InitializeComponent, and Dispose releases the designer's
' component container before handing off to the base form.
Option Explicit On
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmArtikel
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses, and Friend
    ''' makes the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents chkfluessig As System.Windows.Forms.CheckBox
    Friend WithEvents chkfest As System.Windows.Forms.CheckBox
    Friend WithEvents BSArti As System.Windows.Forms.BindingSource
    Friend WithEvents btnchangeartikelnummer As System.Windows.Forms.Button
    Friend WithEvents btn As System.Windows.Forms.Button
    Friend WithEvents chkkassenbuchung As System.Windows.Forms.CheckBox
    Friend WithEvents boxKontoangaben As System.Windows.Forms.GroupBox
    Friend WithEvents BSKonten As System.Windows.Forms.BindingSource
    Friend WithEvents txtKonto As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxKonto As System.Windows.Forms.ComboBox
    Friend WithEvents txtBelegart As System.Windows.Forms.TextBox
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSGruppen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFilling As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSArtikelEinstellung As System.Windows.Forms.ToolStripButton

    Private myDGVSettings As clsDGVSettings
    Private myDGVSettingsL As clsDGVSettings
    ''' <summary>
    ''' The connection is created as a field initializer, which runs before the constructor body, so
    ''' mCnnStr must already hold a valid connection string when the form is instantiated; the
    ''' connection is only created here, not opened.
    ''' </summary>
    Private conn As OleDbConnection = New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' The adapter starts as Nothing, so any code that uses it must assign it first or a
    ''' NullReferenceException follows.
    ''' </summary>
    Private la As OleDbDataAdapter = Nothing
    Private STRBefehl1 As String
    Private Alle As Boolean
    ''' <summary>
    ''' NEU starts False and Aufbau starts True, so both flags have known values before any event
    ''' handler reads them.
    ''' </summary>
    Private NEU As Boolean = False
    Private maxbreite As Integer
    Private Aufbau As Boolean = True
    Private nStartPos As Point
    Private Lagermenge As Single = 0
    Private AutomaticCheck As Boolean

    ''' <summary>
    ''' InitializeComponent must run first so every WithEvents control exists before the form is
    ''' used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose call and only if the container
            ' was assigned; when called from the finalizer, disposing is False and managed objects
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
