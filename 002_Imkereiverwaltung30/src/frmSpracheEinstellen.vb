''' <summary>
''' Sprache der Oberfläche wählen (Doppelklick auf die Flagge im Hauptfenster): angeboten wird jede
''' Sprachspalte der Sprachtabellen, die Texte enthält.
''' </summary>
Public Class frmSpracheEinstellen

    Private Sub frmSpracheEinstellen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMessage("msgwaehledeinesprache")
        Call Set_Toolbar_Tooltipps()
        ListView1.LargeImageList = frmImage.FlaggenMittel
        Dim DT As DataTable = BSTerms.DataSource
        ' Die ersten beiden Spalten sind ID und Name, danach folgen die Sprachen.
        For Each Spalte As DataColumn In DT.Columns
            If Spalte.Ordinal < 2 OrElse DT.Select("[" & Spalte.ColumnName & "] IS NOT NULL").Length = 0 Then Continue For
            Call Image_Nummer_holen_fuer_Flagge(Spalte.ColumnName)
            ListView1.Items.Add(Spalte.ColumnName, Spalte.ColumnName, ImageNummerFlagge).Selected = (Spalte.ColumnName = strProgLanguage)
        Next
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSSave" : Call Sprache_setzen()
            Case "TSHelp" : Call Hilfe_aufrufen()
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Call Sprache_setzen()
    End Sub

    ''' <summary>
    ''' Merkt die Sprache in der Registry, stellt die Begriffe auf ihre Spalte um und beschriftet das
    ''' Hauptmenü und die Flagge neu.
    ''' </summary>
    Private Sub Sprache_setzen()
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        strProgLanguage = ListView1.SelectedItems(0).Text
        strLanguage = strProgLanguage
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Language", strProgLanguage)
        bLanguageHasChanged = True
        ToolInfo = vbLf & GetTerm("tippInfo") & "                    " & vbLf & vbLf
        frmMain.Set_Controls_Main_Menue()
        frmMain.ToolTip1.SetToolTip(frmMain.PictureBoxFlagge, GetMessage("msgwaehledeinesprache"))
        Me.Close()
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("einstellungen.htm")
    End Sub

    Private Sub frmSpracheEinstellen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.F1 Then Call Hilfe_aufrufen()
    End Sub

End Class
