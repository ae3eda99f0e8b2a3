' Holds part of a Windows Forms dialog: designer-style disposal, the event-bound controls, the
' form's working state and an OLE DB connection with its adapter and DataSet. The constructor
' calls InitializeComponent before anything else. The state fields and database objects are
' created per form instance and are shared by every method of the class.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStockWaben
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base cleanup still runs if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The container stays Nothing when no container-owned components were
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form cleanup runs on both the disposing and the finalizing path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses. Each field
    ''' stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents AllesHonigraum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnBeenden As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents radioAlle As System.Windows.Forms.RadioButton
    Friend WithEvents radioEinzeln As System.Windows.Forms.RadioButton
    Friend WithEvents BSZargenwerte As System.Windows.Forms.BindingSource
    Friend WithEvents lblVolkid As System.Windows.Forms.Label
    Friend WithEvents BSZargenfarben As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BindingSourceStock As System.Windows.Forms.BindingSource
    Friend WithEvents radio5 As System.Windows.Forms.RadioButton
    Friend WithEvents radio8 As System.Windows.Forms.RadioButton
    Friend WithEvents radio9 As System.Windows.Forms.RadioButton
    Friend WithEvents radio6 As System.Windows.Forms.RadioButton
    Friend WithEvents radio7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The picture boxes come in four PicHo rows plus one PicBrut row, each numbered 13 to 17, the
    ''' same numbers as radio13 to radio17.
    ''' </summary>
    Friend WithEvents PicHo4_17 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo4_16 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo4_15 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo4_14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo4_13 As System.Windows.Forms.PictureBox
    Friend WithEvents radio17 As System.Windows.Forms.RadioButton
    Friend WithEvents radio16 As System.Windows.Forms.RadioButton
    Friend WithEvents radio15 As System.Windows.Forms.RadioButton
    Friend WithEvents radio14 As System.Windows.Forms.RadioButton
    Friend WithEvents radio13 As System.Windows.Forms.RadioButton
    Friend WithEvents PicBrut13 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBrut14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBrut15 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBrut16 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBrut17 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo3_17 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo3_16 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo3_15 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo3_14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo3_13 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo2_17 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo2_16 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo2_15 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo2_14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo2_13 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo1_17 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo1_16 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo1_15 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo1_14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHo1_13 As System.Windows.Forms.PictureBox
    Friend WithEvents PicWabeSchwarz As System.Windows.Forms.PictureBox
    Friend WithEvents Trennschied As System.Windows.Forms.ToolStripMenuItem

    'Übergabevariablen
    Dim Farbe As Color = Nothing
    ''' <summary>
    ''' Assigning Nothing to the Color structure gives its default value, Color.Empty, so IsEmpty is
    ''' True; it is not a null reference.
    ''' </summary>
    Dim WabenFarbe As Color = Nothing
    ''' <summary>
    ''' These Byte fields hold only 0 to 255. A wider value assigned under default overflow checking
    ''' raises an OverflowException.
    ''' </summary>
    Dim zarge As Byte
    Dim ZargenIndex As Byte
    Dim Wabenzahl As Int32
    Dim Index As Byte
    Dim AllesFärben As Boolean = False
    Dim Wabendarstellung As Boolean
    Dim Zeichenfarbe As Byte = 0
    Dim BeutenFarbe As Int32
    Dim WabeFarbe As Int32
    Dim Grossraum As Int16
    ''' <summary>
    ''' Farbe1 to Farbe17 are separate Int32 fields and each starts at 0.
    ''' </summary>
    Dim Farbe1 As Int32
    Dim Farbe2 As Int32
    Dim Farbe3 As Int32
    Dim Farbe4 As Int32
    Dim Farbe5 As Int32
    Dim Farbe6 As Int32
    Dim Farbe7 As Int32
    Dim Farbe8 As Int32
    Dim Farbe9 As Int32
    Dim Farbe10 As Int32
    Dim Farbe11 As Int32
    Dim Farbe12 As Int32
    Dim Farbe13 As Int32
    Dim Farbe14 As Int32
    Dim Farbe15 As Int32
    Dim Farbe16 As Int32
    Dim Farbe17 As Int32
    ''' <summary>
    ''' Field initializers run before the constructor body, so the connection object exists before
    ''' InitializeComponent. It uses modConnect.mCnnStr as read at that moment, and constructing it
    ''' does not open it.
    ''' </summary>
    Dim conn As New OleDbConnection(modConnect.mCnnStr)
    ''' <summary>
    ''' The adapter starts as Nothing and must be assigned before any Fill or Update through it.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Each form instance gets its own empty DataSet.
    ''' </summary>
    Dim DataSetStock As New DataSet
    Private typ As Short

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because the WithEvents
    ''' fields are Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
