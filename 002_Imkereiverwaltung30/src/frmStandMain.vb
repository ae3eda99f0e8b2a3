' Holds the declarations for a Windows Forms form: its toolbar buttons, bound input controls and
' binding sources, plus the private state its other members share for data access, editing,
' printing and a context menu. The only logic is Dispose, which releases the designer's component
' container before the base form cleans up. All fields start empty except the button list and
' context menu, which are created with the form.
Option Explicit On

Imports System.Data.OleDb
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStandMain
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components stays Nothing while no non-visual component has been added to
            ' it.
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
    ''' WithEvents lets handlers attach to these controls through Handles clauses, and Friend makes
    ''' the fields reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFahrzeug As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSVisual As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSErnte As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSStandwechsel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSVoelker As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Binding sources sit between the data and the controls, so controls follow their current
    ''' position.
    ''' </summary>
    Friend WithEvents BSKoordinate As System.Windows.Forms.BindingSource
    Friend WithEvents TSBestandsbuch As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtInspektor As System.Windows.Forms.ComboBox
    Friend WithEvents lblInspektor As System.Windows.Forms.Label
    Friend WithEvents BSInspektor As System.Windows.Forms.BindingSource
    Friend WithEvents txtInspektorID As System.Windows.Forms.TextBox
    Friend WithEvents txtInspektorHelpID As System.Windows.Forms.TextBox
    Friend WithEvents lblVerpaechter As Label
    Friend WithEvents btnAdressen As System.Windows.Forms.Button
    Friend WithEvents BSPacht As System.Windows.Forms.BindingSource

    Private myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' mTA, mDT and mDV are WithEvents, so their events can be handled by Handles clauses; a
    ''' handler only fires while the field holds the instance that raises the event.
    ''' </summary>
    Private WithEvents mTA As clsDbIO.clsTableAdapter
    Private la As OleDbDataAdapter
    Private WithEvents mDT As DataTable  'Behandlung mittels withevents
    Private WithEvents mDV As DataView

    Private DR As DataRow

    Private dlgFileBild As OpenFileDialog
    Private MyStringBuilder As System.Text.StringBuilder 'erstellt für Honig

    Private STRBefehl As String
    Private STRBefehl1 As String

    ''' <summary>
    ''' NEU and ChangeStand are plain flags that stay False until other members set them.
    ''' </summary>
    Private NEU As Boolean
    Private ChangeStand As Boolean       'Zum Erfassen der Datenänderungen im Formular

    Private MaxVölker As Integer 'Zum Überprüfen der angekommenen Völker mit den maximal Möglichen
    Private BUTTONCOUNT As Short
    Private Zeichenfarbe As Byte

    ''' <summary>
    ''' Created with the form, so the list is never Nothing before Dispose.
    ''' </summary>
    Private mButtonList As New List(Of Button)

    'PPDialog
    Private WithEvents mPrintDocument As Printing.PrintDocument
    ''' <summary>
    ''' Int32 in the counters below is the same type as Integer.
    ''' </summary>
    Private mPrintDocumentProperties As PropertyCollection

    Private mDocCounter As Int32
    Private mPageCounter As Int32
    Private mNumPagesToPrint As Int32
    Private mNumRowsToPrint As Int32

    ''' <summary>
    ''' Dim at class level declares a private field, just like Private.
    ''' </summary>
    Dim mZeilenzähler As Integer
    Private strPageNum As String

    Private zeilenhöhe As Single
    Private LineStart As Integer
    Private LineEnde As Integer
    Private LineSeite As Integer
    Private LetztePosition As Integer
    Private AnfangsZeile As Integer
    ''' <summary>
    ''' Zeilenhoehe is a separate Integer field from the Single zeilenhöhe, because the two names
    ''' differ.
    ''' </summary>
    Private Zeilenhoehe As Integer
    Private Page As Integer
    Private linesPerPage As Single
    Private AnzahlDatensaetze As Integer
    Private AnzahlSeiten As Integer
    Private Toolmsg As String
    Private von As Integer

    ''' <summary>
    ''' i is a class-level field, so its value is kept between calls.
    ''' </summary>
    Private i As Integer
    Private Honigmenge As Single
    Private HonigmengeGesamt As Single

#Region "Menü"
    ''' <summary>
    ''' Created with the form, so the menu object always exists.
    ''' </summary>
    Private myMenu As New ContextMenuStrip


#End Region

End Class
