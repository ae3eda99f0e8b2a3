' Declares the fields of a stock-card form as a partial class: its toolbar buttons, movement grid,
' binding sources and print components, plus working state for data access, grid layout settings,
' colours and paged printing. Every member is a field without an initializer. The WithEvents
' fields let handler methods in the class attach to their events through Handles clauses.
Imports System.Data
Imports DBFunctions
Imports clsDbIO
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports System.Drawing
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Word
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Configuration.Install
Imports System.IO.Directory
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStockkarte
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In the usual Windows Forms designer pattern, this container collects components such as the
    ''' ToolTip and ImageList so they are disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSHistorie As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSGewicht As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVisual As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSTermine As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBeurteilung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSWaben As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSSpecial As System.Windows.Forms.BindingSource
    Friend WithEvents DGVBeweg As System.Windows.Forms.DataGridView
    Friend WithEvents BSA As System.Windows.Forms.BindingSource
    Friend WithEvents PrintZusatzseite As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialogZusatz As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialogZusatz As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents btnVarroa As System.Windows.Forms.Button
    Friend WithEvents BSVarroaAnz As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PicJa As System.Windows.Forms.PictureBox
    Friend WithEvents PicNein As System.Windows.Forms.PictureBox
    Friend WithEvents lblPruefgruppeBezeichnung As System.Windows.Forms.Label
    Friend WithEvents lblVerhaltenInProzent As System.Windows.Forms.Label
    Friend WithEvents lblProzent As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BSErgebnis As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' The WithEvents fields here let the form react to events from the table adapter, the DataView
    ''' and the CurrencyManager that tracks the current record position.
    ''' </summary>
    Private WithEvents mTA As clsDbIO.clsTableAdapter
    Private WithEvents mDV As DataView
    Private WithEvents mCM As CurrencyManager
    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until an array is assigned, and any indexing
    ''' before that throws.
    ''' </summary>
    Private mCurrentRow() As Object

    Private WithEvents mDT As DataTable

    ''' <summary>
    ''' At class level, Dim fields are Private, so these keep the adapter and both command strings
    ''' between method calls.
    ''' </summary>
    Dim la As OleDb.OleDbDataAdapter
    Dim STRBefehl As String
    Dim STRBefehl1 As String

    ''' <summary>
    ''' Reference fields stay Nothing until assigned, so code using these settings objects needs
    ''' them created first.
    ''' </summary>
    Private myDGVSettingsFutter As clsDGVSettings
    Private myDGVSettingsHonig As clsDGVSettings
    Private myDGVSettingsKrankheit As clsDGVSettings

    Dim Farbe As Color

    Private WithEvents mPrintDocument As Printing.PrintDocument ' an das PrintDocument-Objekt delegieren
    Private mDocCounter As Integer ' Zähler zur Steuerung der DocumentPages-Folge
    Private mPageCounter As Integer ' Zähler zur Steuerung der Seiten
    ''' <summary>
    ''' Integer fields start at 0 when the form is built, and a later print run sees whatever values
    ''' the previous run left unless they are reset.
    ''' </summary>
    Private mNumPagesToPrint As Integer
    Private mNumRowsToPrint As Integer
    Private mZeilenzähler As Integer
    ''' <summary>
    ''' Short limits this shared field to the range -32768 to 32767.
    ''' </summary>
    Dim i As Short
    Dim BeutenFarbe As Integer
    ''' <summary>
    ''' Color is a structure, so these fields default to Color.Empty rather than Nothing.
    ''' </summary>
    Dim e_color As Drawing.Color
    Dim KöFa As Drawing.Color

    ''' <summary>
    ''' Byte holds only 0 to 255, and assigning a value outside that range raises an overflow error.
    ''' </summary>
    Dim BType As Byte

End Class
