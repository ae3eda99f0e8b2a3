' Designer-generated half of the partial form class frmBestandskontrolle: it declares the form's
' controls, binding sources and data fields, and overrides Dispose to release the designer's
' component container. Because the class is Partial, every field here is shared with the form's
' other part, and the Friend WithEvents fields let that code attach handlers through Handles
' clauses. The fields after the controls are instance state that lives as long as the form object.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBestandskontrolle
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form releases its window handle and child controls
        ' even if disposing the component container throws.
        Try
            ' Managed components are released only on an explicit Dispose call, not during
            ' finalization; components stays Nothing when the designer never created a container,
            ' so the null check is needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Must run last so the form's own cleanup happens after its components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A BindingSource keeps one current Position that every control bound to it shares, so moving
    ''' it changes what all those controls show at once.
    ''' </summary>
    Friend WithEvents BSMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents BSStand As System.Windows.Forms.BindingSource
    Friend WithEvents BSKoordinate As System.Windows.Forms.BindingSource
    Friend WithEvents btnEndMailCenter As System.Windows.Forms.Button
    Friend WithEvents btnMailVersenden As System.Windows.Forms.Button
    Friend WithEvents txtNameVet As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtStrasseVet As System.Windows.Forms.TextBox
    Friend WithEvents lblStrasse As System.Windows.Forms.Label
    Friend WithEvents txtAdresseVet As System.Windows.Forms.TextBox
    Friend WithEvents lblAdresse As System.Windows.Forms.Label
    Friend WithEvents BoxVeterinär As System.Windows.Forms.GroupBox
    Friend WithEvents BoxDaten As System.Windows.Forms.GroupBox
    Friend WithEvents lblKoordinaten1 As System.Windows.Forms.Label
    Friend WithEvents txtLängengrad As System.Windows.Forms.TextBox
    Friend WithEvents txtBreitengrad As System.Windows.Forms.TextBox
    Friend WithEvents lblEingewintert As System.Windows.Forms.Label
    Friend WithEvents txtAnzahlEingewintert As System.Windows.Forms.TextBox
    Friend WithEvents lblKoordinatenFlur As System.Windows.Forms.Label
    Friend WithEvents txtFlur As System.Windows.Forms.TextBox
    Friend WithEvents lblImkerNummer As System.Windows.Forms.Label
    Friend WithEvents txtImkerNummer As System.Windows.Forms.TextBox
    Friend WithEvents BoxInspektor As System.Windows.Forms.GroupBox
    Friend WithEvents lblAdresseInspektor As System.Windows.Forms.Label
    Friend WithEvents txtAdresseInsp As System.Windows.Forms.TextBox
    Friend WithEvents lblStrasseInspektor As System.Windows.Forms.Label
    Friend WithEvents txtStrasseInsp As System.Windows.Forms.TextBox
    Friend WithEvents lblNameInspektor As System.Windows.Forms.Label
    Friend WithEvents txtNameInsp As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblausgewintert As System.Windows.Forms.Label
    Friend WithEvents txtAnzahlAusgewintert As System.Windows.Forms.TextBox
    Friend WithEvents lblKoordinaten2 As System.Windows.Forms.Label
    Friend WithEvents lblDatumeingewintert As System.Windows.Forms.Label
    Friend WithEvents lblDatumAusgewintert As System.Windows.Forms.Label
    Friend WithEvents BSVeterinär As System.Windows.Forms.BindingSource
    Friend WithEvents BSInspektor As System.Windows.Forms.BindingSource
    Friend WithEvents txtHöhe As System.Windows.Forms.TextBox
    Friend WithEvents lblKoordinatenHöhe As System.Windows.Forms.Label
    ''' <summary>
    ''' Main tool strip with new, save, help and exit buttons.
    ''' </summary>
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The tab control hosts the form's pages, and the status strip sits at the bottom of the form.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Despite the txt prefix these are DateTimePicker controls; their Value is a DateTime, which
    ''' can never be Nothing, so an empty date cannot be stored in Value alone.
    ''' </summary>
    Friend WithEvents txtDatumEingewintert As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDatumAusgewintert As System.Windows.Forms.DateTimePicker
    Friend WithEvents BSJahrWerte As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Incoming-stock group: kind of arrival as radio buttons, plus count, origin, reason and date
    ''' fields.
    ''' </summary>
    Friend WithEvents BoxZugang As System.Windows.Forms.GroupBox
    Friend WithEvents radioSchwarm As System.Windows.Forms.RadioButton
    Friend WithEvents radioNeu As System.Windows.Forms.RadioButton
    Friend WithEvents radioKauf As System.Windows.Forms.RadioButton
    Friend WithEvents txtZugang As System.Windows.Forms.TextBox
    Friend WithEvents lblZugangHerkunft As System.Windows.Forms.Label
    Friend WithEvents txtHerkunft_Zugang As System.Windows.Forms.TextBox
    Friend WithEvents lblDatumZugang As System.Windows.Forms.Label
    Friend WithEvents lblZugang As System.Windows.Forms.Label
    Friend WithEvents txtAnzahl_Zugang As System.Windows.Forms.TextBox
    Friend WithEvents lblZugangAnz As System.Windows.Forms.Label
    ''' <summary>
    ''' Outgoing-stock group, laid out like the incoming group but with target, target stand and
    ''' reason fields.
    ''' </summary>
    Friend WithEvents BoxAbgang As System.Windows.Forms.GroupBox
    Friend WithEvents radioKrankheit As System.Windows.Forms.RadioButton
    Friend WithEvents radioVerlust As System.Windows.Forms.RadioButton
    Friend WithEvents radioVerkauf As System.Windows.Forms.RadioButton
    Friend WithEvents txtAbgang As System.Windows.Forms.TextBox
    Friend WithEvents lblZiel As System.Windows.Forms.Label
    Friend WithEvents txtZiel_Abgang As System.Windows.Forms.TextBox
    Friend WithEvents lblDatumAbgang As System.Windows.Forms.Label
    Friend WithEvents lblAbgang As System.Windows.Forms.Label
    Friend WithEvents txtAnzahl_Abgang As System.Windows.Forms.TextBox
    Friend WithEvents lblAbgangAnz As System.Windows.Forms.Label
    ''' <summary>
    ''' Grids for incoming and outgoing movements, each paired with its own BindingSource declared
    ''' alongside it.
    ''' </summary>
    Friend WithEvents DGVBewegungZu As System.Windows.Forms.DataGridView
    Friend WithEvents txtDatumZugang As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDatumAbgang As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblZielStand As System.Windows.Forms.Label
    Friend WithEvents txtZielStand_Abgang As System.Windows.Forms.TextBox
    Friend WithEvents BSJahrBewegungZu As System.Windows.Forms.BindingSource
    Friend WithEvents DGVBewegungAb As System.Windows.Forms.DataGridView
    Friend WithEvents BSJahrBewegungAb As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each movement grid has its own tool strip with new, save, cancel and up buttons, so the two
    ''' lists are edited independently.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSZuNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSZuSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSZuCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSAbNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSAbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSAbCancel As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The split container divides the form into two resizable panels.
    ''' </summary>
    Friend WithEvents Split As System.Windows.Forms.SplitContainer
    Friend WithEvents lblStandbezeichnung As System.Windows.Forms.Label
    Friend WithEvents lblGrundAbgang As System.Windows.Forms.Label
    Friend WithEvents txtGrund_Abgang As System.Windows.Forms.TextBox
    Friend WithEvents radioStandwechsel As System.Windows.Forms.RadioButton
    Friend WithEvents radioWanderung As System.Windows.Forms.RadioButton
    Friend WithEvents TSZuUp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSAbUp As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Print drop-down with three menu items, one per report choice.
    ''' </summary>
    Friend WithEvents TSDropDownPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents MenuItemBestandKopfdaten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBewegungStand As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBewegungAlle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblGrundZugang As System.Windows.Forms.Label
    Friend WithEvents txtGrund_Zugang As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Extra BindingSource with no Zu or Ab suffix, separate from the two per-direction sources.
    ''' </summary>
    Friend WithEvents BSJahrBewegung As System.Windows.Forms.BindingSource


    ''' <summary>
    ''' Dim at class level makes this field Private to the form, unlike the Friend control fields.
    ''' </summary>
    Dim myDGVSettings As clsDGVSettings

    ''' <summary>
    ''' Declared WithEvents so the table adapter's events can be handled with Handles clauses in the
    ''' form's code.
    ''' </summary>
    Friend WithEvents mTA As clsDbIO.clsTableAdapter
    Dim la As OleDbDataAdapter
    ''' <summary>
    ''' WithEvents on a DataTable lets the form react to its row and column change events such as
    ''' RowChanged or ColumnChanging.
    ''' </summary>
    Friend WithEvents mDT As DataTable
    ''' <summary>
    ''' A DataView sorts or filters a table's rows without copying them, so edits made through it
    ''' change the underlying table.
    ''' </summary>
    Friend WithEvents mDV As DataView

    Dim DR As DataRow
    ''' <summary>
    ''' Starts at 0 until code assigns it, like any Integer field.
    ''' </summary>
    Private maxbreite As Integer

End Class
