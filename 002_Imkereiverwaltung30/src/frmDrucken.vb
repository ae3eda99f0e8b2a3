' Shows a stored query's result as a local report in a ReportViewer, with page margins kept per
' user in the registry. On load the margins are read from the registry into the shared page
' settings. Drucken then fills a DataSet over the shared OleDb connection and binds it to the
' embedded report, and RefreshReport renders it. On closing, the margins held in those page
' settings are written back to the registry, so the next print form starts with them.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class frmDrucken
    Dim newPageSettings As New Printing.PageSettings
    ''' <summary>
    ''' Margins must be read before they go into newPageSettings, and Drucken must attach the data
    ''' and report before RefreshReport renders anything.
    ''' </summary>
    Private Sub frmKasseDrucken_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Get_Margins() 'Ränder einstellen

        'Einstellen Papier 
        newPageSettings.Margins = New Margins(LeftMM, RightMM, TopMM, BottomMM)

        Call Drucken(DruckTabelle, SQL, DruckReport, DruckAusrichtung)
        ReportViewer.RefreshReport()
    End Sub
    ''' <summary>
    ''' Tabelle names the DataTable that Fill creates, and the same name is used as the
    ''' BindingSource's DataMember. Ausrichtung True means landscape.
    ''' </summary>
    Sub Drucken(ByVal Tabelle As String, ByVal SQL As String, ByVal report As String, ByVal Ausrichtung As Boolean)
        Dim intCount As Int16 'Anzahl Datensätze
        Dim ds As DataSet
        Dim da As OleDbDataAdapter 'Accessverbindung

        '1. OleDbDataAdapter für Tabelle definieren
        CloseMyConnect()
        newPageSettings.Landscape = Ausrichtung

        ' The orientation is set before this call, so the viewer receives it together with the
        ' margins.
        ReportViewer.SetPageSettings(newPageSettings)

        da = New OleDbDataAdapter(SQL, Terms.mCnn)
        ds = New DataSet

        ' The connection is closed in Finally so that a failing query does not leave it open for
        ' the rest of the program.
        Terms.mCnn.Open()
        Try
            da.Fill(ds, Tabelle)
        Finally
            Terms.mCnn.Close()
        End Try

       
        BindingSource.DataSource = ds
        BindingSource.DataMember = Tabelle
        intCount = BindingSource.Count

        'Bindung von BindingSource an Report (ReportDataSource)
        'Der Name "DataSet1" muss mit Namen von DataSource im Report identisch sein.
        Dim rDS As New ReportDataSource("DataSet1")
        rDS.Value = BindingSource

        ' The embedded resource name is the root namespace plus the report file name, e.g.
        ' "Kasse.rdlc" gives "Imkereiverwaltung_3._0.Kasse.rdlc"; any other name will not resolve.
        Dim ReportPath As String = "Imkereiverwaltung_3._0." & report

        'Parameter übernehmen
        ReportViewer.LocalReport.DataSources.Add(rDS)
        ReportViewer.LocalReport.ReportEmbeddedResource = ReportPath
        ReportViewer.SetDisplayMode(DisplayMode.PrintLayout) 'Um Seiten mit mehreren Spalten anzuzeigen


        newPageSettings.Landscape = Ausrichtung
        Me.Cursor = Cursors.Default
    End Sub
    Sub Get_Margins()
        'Lesen von Registry

        LeftMM = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginLeft", LeftMM)
        RightMM = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginRight", RightMM)
        TopMM = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginTop", TopMM)
        BottomMM = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginBottom", BottomMM)

    End Sub

    Sub Save_Margins(ByVal margiLeft As Int16, ByVal margiRight As Int16, ByVal Margitopp As Int16, ByVal Margibo As Int16)
        'Speichern der Ränder Links und Rechts 

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginLeft", margiLeft)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginRight", margiRight)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginTop", Margitopp)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "MarginBottom", Margibo)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Switches between page preview and continuous view on each click.
        If ReportViewer.DisplayMode = DisplayMode.PrintLayout Then
            ReportViewer.SetDisplayMode(DisplayMode.Normal)
        Else
            ReportViewer.SetDisplayMode(DisplayMode.PrintLayout)
        End If
    End Sub
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("drucken.htm") 'Hilfe aufrufen
    End Sub

    Private Sub frmDrucken_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' F1 opens this form's help page.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("drucken.htm")
        End If
    End Sub

    Private Sub frmDrucken_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The margins saved here are those in newPageSettings, which Get_Margins filled at load.
        CloseMyConnect()

        'Abspeichern der Randeinstellungen (linker und rechter Rand)
        ' The page margins handed to the viewer, not the viewer control's own Margin (padding).
        Save_Margins(newPageSettings.Margins.Left, newPageSettings.Margins.Right, newPageSettings.Margins.Top, newPageSettings.Margins.Bottom)

    End Sub
End Class
