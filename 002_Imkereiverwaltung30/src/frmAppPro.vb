' Windows Forms dialog declaring its toolbar buttons, binding sources, grid, check boxes, combo
' boxes and buttons, together with the form-wide state its other members share: an OLE DB
' connection, HTTP request and response fields, cached DataTables and many text fields. The
' constructor only calls InitializeComponent, but in VB field initializers run before that call,
' so the connection, the domain prefix and the date strings are fixed when the form instance is
' created. Dispose frees the designer components first and then the base form.
Imports System.IO
Imports System.Data.OleDb
Imports System.Text
Imports System.Net


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's cleanup run even when disposing the component
        ' container throws.
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched;
            ' components stays Nothing when the designer created no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last so the form's own handle and resources are released after its child
            ' components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls.
    ''' </summary>
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSUser As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSStand As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVoelker As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHandyExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sepi5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblMKEY As System.Windows.Forms.Label
    Friend WithEvents lblmKeyName As System.Windows.Forms.Label
    ''' <summary>
    ''' BindingSources sit between the DataTables and the bound controls, so currency and filtering
    ''' go through them rather than through the tables directly.
    ''' </summary>
    Friend WithEvents BSVVolk As System.Windows.Forms.BindingSource
    Friend WithEvents TSHandyImport As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents BSVOLKID As System.Windows.Forms.BindingSource
    Friend WithEvents BSStandsuche As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupVoelkerAbfrage As System.Windows.Forms.GroupBox
    Friend WithEvents chkVoelkerVarroa As System.Windows.Forms.CheckBox
    Friend WithEvents chkVoelkerFutter As System.Windows.Forms.CheckBox
    Friend WithEvents chkVoelkerHonig As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents TSImk1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtSorteID As System.Windows.Forms.TextBox
    Friend WithEvents txtVarroaMedikament As System.Windows.Forms.ComboBox
    Friend WithEvents txtFuttersorte As System.Windows.Forms.ComboBox
    Friend WithEvents txtMedikamentID As System.Windows.Forms.TextBox
    Friend WithEvents txtFutterID As System.Windows.Forms.TextBox
    Friend WithEvents BtnVarroa As System.Windows.Forms.Button
    Friend WithEvents BtnFutter As System.Windows.Forms.Button
    Friend WithEvents BtnSchleuderung As System.Windows.Forms.Button
    Friend WithEvents BtnVerkauf As System.Windows.Forms.Button
    Friend WithEvents BtnStandbesuch As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkHonig As System.Windows.Forms.CheckBox
    Friend WithEvents Images As System.Windows.Forms.ImageList
    Friend WithEvents STTS1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BSArtikel As System.Windows.Forms.BindingSource
    Friend WithEvents DGVMedi As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnMedikamenteExport As System.Windows.Forms.Button
    Friend WithEvents btnFuttersortenExport As System.Windows.Forms.Button
    Friend WithEvents btnHonigsortenExport As System.Windows.Forms.Button
    Friend WithEvents btnSortenÄndern As System.Windows.Forms.Button
    Friend WithEvents BSEinstellungen As System.Windows.Forms.BindingSource


    ''' <summary>
    ''' Short field that starts at -1 rather than 0.
    ''' </summary>
    Public Zeit As Short = -1

    Dim SQL As String
    ''' <summary>
    ''' Constructing the connection only stores the connection string read from modConnect at that
    ''' moment; it is not opened here, and a later change to mCnnStr does not reach this instance.
    ''' </summary>
    Dim mCnn As New OleDbConnection(modConnect.mCnnStr)
    Dim ClickID As Integer
    ''' <summary>
    ''' Adapter starts as Nothing and must be assigned before any Fill or Update.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing

    ''' <summary>
    ''' 1024-byte block size, kept as an instance field rather than a constant.
    ''' </summary>
    Private BUFFER_SIZE As Integer = 1024

    ' This variable will hold our request data
    Public requestData As StringBuilder

    ' This buffer will hold the request response
    Public BufferRead As Byte()

    ' This HttpWebRequest will be used to connect to the end server
    Public request As HttpWebRequest

    ' This HttpWebResponse will hold the response from the end server
    Public response As HttpWebResponse

    ' This Stream object will hold the stream data returned from the end server
    Public streamResponse As Stream

    ' This is our custom class which we use to pass 
    ' around the request/response data
    Public myRequestState As RequestState = Nothing

    Dim DefaultTimeout As Integer = 120000        ' 120 seconds timeout

    ''' <summary>
    ''' All cached tables start as Nothing until something fills them.
    ''' </summary>
    Private mDTHoney As DataTable
    Private mDTFood As DataTable
    Private mDTMed As DataTable
    Private mDTStand As DataTable
    Private mDTVolk As DataTable
    Private mDTUDaten As DataTable
    Private DR As DataRow
    ''' <summary>
    ''' Mid takes at most the first 23 characters, so a 30-character sDomain yields its first 23 and
    ''' a shorter one is kept whole.
    ''' </summary>
    Dim WebstringMain As String = Mid(modVariablen.sDomain, 1, 23)
    ''' <summary>
    ''' New-hive counter and message start at zero and empty text.
    ''' </summary>
    Dim MengeNeueVolker As Integer = 0
    Dim msgNeueVoelker As String = ""

    ''' <summary>
    ''' Deleted-hive counter and message likewise start at zero and empty text.
    ''' </summary>
    Dim MengeLoschVoelker As Integer = 0
    Dim msgLoeschVoelker As String = ""
    ''' <summary>
    ''' Each per-record text field below starts as an empty string, except HiveStatus, AppDates and
    ''' MODUS, which have no initializer and start as Nothing.
    ''' </summary>
    Dim id As String = ""
    Dim mki As String = ""
    Dim sorte As String = ""
    Dim mKey As String = ""
    Dim msg As String = ""
    Dim Apiari As String = ""
    Dim Stand As String = ""
    Dim Standidi As String = ""
    Dim Beutenkennung As String = ""
    Dim Zargen As String = ""
    Dim Beutentyp As String = ""
    Dim Brutwaben As String = ""
    Dim Honigwaben As String = ""
    Dim Mittelwand As String = ""
    Dim Trenngitter As String = ""
    Dim Drohnenschnitt As String = ""
    Dim WabeZuAB As String = ""
    Dim WabeAb As String = ""
    Dim Honigraummenge As String = ""
    Dim Honigraumdatum As String = ""
    Dim AppNotice As String = ""
    Dim Gewicht As String = ""
    Dim Rasse As String = ""
    Dim Eilage As String = ""
    Dim Schlupf As String = ""
    Dim Eingeweiselt As String = ""
    Dim Aend As String = ""
    Dim Zeichennr As String = ""
    Dim Zeichenfarbe As String = ""
    Dim Zuechter As String = ""
    Dim Zuchtbuchnr As String = ""
    Dim Sanftmut As String = ""
    Dim Schwarm As String = ""
    Dim Volksstaerke As String = ""
    Dim Wabensitz As String = ""
    Dim Nachzucht As String = ""
    Dim KoeDa As String = ""
    Dim Weiselzellen As String = ""
    Dim Stifte As String = ""
    Dim Varroazahl As String = ""
    Dim VarroaDatum As String = ""
    Dim Varroamedikament As String = ""
    Dim Varroamengeml As String = ""
    Dim Varroabehandlung As String = ""
    Dim Varroastaerke As String = ""
    Dim Futterdatum As String = ""
    Dim Futtermenge As String = ""
    Dim Futtersorte As String = ""
    Dim Futterart As String = ""
    Dim Futterzustand As String = ""
    Dim Futtervorrat As String = ""
    Dim Honigsorte As String = ""
    Dim Honigmenge As String = ""
    Dim Honigdatum As String = ""
    Dim Abstammungm As String = ""
    Dim Abstammungd As String = ""
    Dim Paarung As String = ""
    Dim Pollen As String = ""
    Dim VolkOK As String = ""
    Dim HiveStatus As String
    Dim AppDates As String
    Dim DatumDurchsicht As String = ""
    ''' <summary>
    ''' Date.Today is converted implicitly to text with the current culture; because its time part
    ''' is midnight, VB's conversion drops the time and leaves only the date.
    ''' </summary>
    Dim Dates As String = Date.Today
    ''' <summary>
    ''' The integer year is converted to text, giving the four-digit year; like Dates it is taken
    ''' once at construction and does not roll over while the form stays open.
    ''' </summary>
    Dim Year As String = Date.Today.Year
    Dim AppBenutzung As Boolean = False
    ''' <summary>
    ''' Stand id starts at 0.
    ''' </summary>
    Dim StandID As Integer = 0
    Dim MODUS As String
    ''' <summary>
    ''' Integer without initializer, so it starts at 0.
    ''' </summary>
    Dim WiVölker As Integer
    ''' <summary>
    ''' Two delimiter strings, "~" and "|", stored as a string array, the form String.Split's
    ''' string-array overload accepts.
    ''' </summary>
    Dim separators() As String = New String() {"~", "|"}
    ''' <summary>
    ''' A UTF8Encoding made with the parameterless constructor emits no byte-order mark and replaces
    ''' invalid byte sequences rather than throwing.
    ''' </summary>
    Dim utf8Encoding As New UTF8Encoding
    ''' <summary>
    ''' Version number starts at 0.
    ''' </summary>
    Dim Version As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
