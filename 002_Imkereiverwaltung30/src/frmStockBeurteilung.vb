' Declares the fields of a Windows Forms form. These are check box and text box controls, labels,
' panels, a button, tool strip items, two binding sources, an OLE DB connection and adapter, and a
' block of Single accumulators. WithEvents on each control field lets Handles clauses attach event
' handlers to it, and assigning a new object to such a field moves those handlers to the new
' object. Until code assigns them, the private fields hold their type defaults.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports Microsoft.Office.Interop.Word

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStockBeurteilung
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls here come as eleven CheckBox and TextBox pairs, each check box declared
    ''' directly before its text box, down to the honey pair. VB identifiers are case-insensitive,
    ''' so the mixed casing among these names does not affect references to them.
    ''' </summary>
    Friend WithEvents chkschwarm As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungSchwarm As System.Windows.Forms.TextBox
    Friend WithEvents chkWachs As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungWachs As System.Windows.Forms.TextBox
    Friend WithEvents chkPropolis As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungPropolis As System.Windows.Forms.TextBox
    Friend WithEvents chkPolleneintrag As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungPollen As System.Windows.Forms.TextBox
    Friend WithEvents chkFruchtbarkeit As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungFruchtbarkeit As System.Windows.Forms.TextBox
    Friend WithEvents chkFruehjahr As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungFruehjahr As System.Windows.Forms.TextBox
    Friend WithEvents chkWinter As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungWinter As System.Windows.Forms.TextBox
    Friend WithEvents chkvitalitaetbrut As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungVitalBrut As System.Windows.Forms.TextBox
    Friend WithEvents chkVitalitätBienen As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungVitalBienen As System.Windows.Forms.TextBox
    Friend WithEvents chkvarroa As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungVarroa As System.Windows.Forms.TextBox
    Friend WithEvents chkHonig As System.Windows.Forms.CheckBox
    Friend WithEvents txtWichtungHonig As System.Windows.Forms.TextBox
    Friend WithEvents lblPruefvolk As System.Windows.Forms.Label
    Friend WithEvents lblPruefgruppe As System.Windows.Forms.Label
    Friend WithEvents GroupPruef As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A BindingSource only tracks a data source and a current position for the controls bound to
    ''' it. Declaring it binds nothing.
    ''' </summary>
    Friend WithEvents BSWichtung As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSWichtung As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel_Beurteilung As System.Windows.Forms.Panel
    Friend WithEvents Panel_Waben As System.Windows.Forms.Panel
    Friend WithEvents Panel_Sonstiges As System.Windows.Forms.Panel
    Friend WithEvents lblSanftmut As System.Windows.Forms.Label
    Friend WithEvents btnSaveWichtung As System.Windows.Forms.Button
    Friend WithEvents lblSummeVarroa As System.Windows.Forms.Label
    Friend WithEvents lblSummeHonigernte As System.Windows.Forms.Label
    Friend WithEvents txtHonigernte As System.Windows.Forms.TextBox
    Friend WithEvents txtVarroa As System.Windows.Forms.TextBox
    Friend WithEvents lblProzentGesamt As System.Windows.Forms.Label
    Friend WithEvents BSErgebnisse As System.Windows.Forms.BindingSource
    Friend WithEvents TSPrintErgebnis As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator

	''' <summary>
	''' The connection and adapter stay Nothing until assigned, so any member call through them
	''' before then raises NullReferenceException.
	''' </summary>
	Private conn As OleDbConnection
	Private la As OleDbDataAdapter
	''' <summary>
	''' A String field starts as Nothing until assigned.
	''' </summary>
	Private STRBefehl1 As String
	''' <summary>
	''' Starts as False until set.
	''' </summary>
	Private Neu As Boolean
	Private myDGVSettings As clsDGVSettings
	Private Vwert As Single
	Private Futtervorrat As Single
	Private StandName As String
	Private Beutenkennung As String
	Private Rasse As String
	Private Zeichenfarbe As String
	Private Zeichennummer As String
	''' <summary>
	''' Int16 holds -32768 to 32767. VB checks integer overflow by default, so assigning a larger
	''' value raises OverflowException.
	''' </summary>
	Private krank As Int16
	''' <summary>
	''' At class level, Dim declares a private field. The New instance is created when the form
	''' object is constructed, so the menu exists before any form code runs.
	''' </summary>
	Dim myMenu As New System.Windows.Forms.ContextMenuStrip
	''' <summary>
	''' Each criterion has a Summe field and a matching P field, both Single and starting at 0.
	''' Single keeps about seven significant digits, so long accumulations of fractions drift; for
	''' example, adding 0.1 ten times does not give exactly 1.
	''' </summary>
	Private SummeSanftmut As Single
	Private SummeSanftmutP As Single
	Private SummeSchwarmneigung As Single
	Private SummeSchwarmneigungP As Single
	Private SummeVolksstärke As Single
	Private SummeVolksstärkeP As Single
	Private SummeWabenBelagert As Single
	Private SummeWabenBelagertP As Single
	Private SummeWabenBrut As Single
	Private SummeWabenBrutP As Single
	Private SummeWabensitz As Single
	Private SummeWabensitzP As Single
	Private SummeWabenbau As Single
	Private SummeWabenbauP As Single
	Private SummeWabenStetigkeit As Single
	Private SummeWabenStetigkeitP As Single
	Private SummeWirrbau As Single
	Private SummeWirrbauP As Single
	Private SummeVitalitätBienen As Single
	Private SummeVitalitätBienenP As Single
	Private SummeVitalitätBrut As Single
	Private SummeVitalitätBrutP As Single
	Private SummeWinter As Single
	Private SummeWinterP As Single
	Private SummeFrühjahr As Single
	Private SummeFrühjahrP As Single
	Private SummeFruchtbarkeit As Single
	Private SummeFruchtbarkeitP As Single
	Private SummePollen As Single
	Private SummePollenP As Single
	Private SummePropolis As Single
	Private SummePropolisP As Single
	Private SummeWachs As Single
	Private SummeWachsP As Single
	Private SummeHonigernte As Single
	Private SummeHonigernteP As Single
	Private SummeVarroa As Single
	Private SummeVarroaP As Single
	''' <summary>
	''' This count is an Integer, unlike the Single sums above. Combining it with one of them in
	''' arithmetic widens the result to Single.
	''' </summary>
	Private SummeBewertungen As Integer
	Private wicht As Single
	Private rechnen As Single
	''' <summary>
	''' Starts at 0 until code changes it.
	''' </summary>
	Private speicherzaehler As Integer
End Class
