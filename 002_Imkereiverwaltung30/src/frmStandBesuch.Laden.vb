Imports System.Windows.Forms

#Region "Imports"
Imports WORD = Microsoft.Office.Interop.Word
Imports System.Math

#End Region

Partial Public Class frmStandBesuch
    Inherits System.Windows.Forms.Form

    Public WithEvents mTA As clsDbIO.clsTableAdapter

#Region "Form_Load_Close"
    ''' <summary>
    ''' The grid settings object is created before anything else so the later loading steps can use
    ''' it.
    ''' </summary>
    Private Sub frmStandBesuch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        myDGVSettings = New clsDGVSettings(DGVStandBesuch)
        Get_Einstellung()
        Set_Labels_Standdaten()
        Form_in_Form_bringen(Me)
        ' This assumes the main site form has a current row; an empty binding source has no
        ' current row, and this line then fails.
        txtSTANDID.Text = frmStandMain.BSStand.Current("StandID")
        Get_My_Adress()
        'StandID auf Public setzten für Nutzung im Module
        StandID = txtSTANDID.Text
        'Daten der Tabellen in das Datagrid laden
        Get_StandBesuch(StandID)
        Standbesuch_anzeigen() ' Daten in das Datagrid einlesen
        Get_Völker()
        'Bindung der Datagridansicht auf die Winkelkontrollnummer
        Daten_Anbinden_Textfelder()
        'Einstellungen der Control
        Control_Settings()
        'Futter aus Tabelle Futter in cmbFutter einlesen
        Combo_Einlesen_Futter()
        Combo_Einlesen_Honigsorten()
        Combo_Einlesen_Krankheit()
        Combo_Einlesen_Stand()
        Combo_Einlesen_Fahrzeuge()
        txtStand.Text = frmStandMain.txtAdresse1.Text
        ' The checkboxes are set only after the data and combos are loaded.
        Checkboxen_abfragen()
        Text_Check(Me.Controls, NEU)
        Wirtschaftsvölker_ermitteln()
        Set_Toolbar_Tooltipps()
        Dim Toolitext As String
        Toolitext = Terms.GetTerm("durchschnitt") & " " & Terms.GetTerm("honig") & " = " & Terms.GetTerm("wirtschaftsvolk")
        ToolTip1.SetToolTip(lblSchnittHonig, Toolitext)
        ToolTip1.SetToolTip(txtSchnittHonig, Toolitext)
    End Sub

    'abfrage der Einstellungen, ob Checkboxen aktiviert sind oder nicht und entsprechend diese aktivieren
    Private Sub Checkboxen_abfragen()
        ' The value name contains a backslash, but it names a single value under the program key,
        ' not a subkey. The default "True" applies only when the key exists and the value is
        ' missing. If the whole key is absent, GetValue returns Nothing, and "True" is used then as well.
        VerteilenHonig = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", _
                                                       "Standbesuch\verteilenHonig", _
                                                       "True"), "True")
        ' The registry holds the string "True" or "False", so this test relies on implicit
        ' conversion to Boolean.
        If VerteilenHonig Then
            chkverteilenHonig.CheckState = CheckState.Checked
        Else
            chkverteilenHonig.CheckState = CheckState.Unchecked
        End If
        VerteilenFutter = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", _
                                                        "Standbesuch\verteilenFutter", _
                                                        "True"), "True")
        ' This follows the same rule as the honey option: a missing value means sharing is on.
        If VerteilenFutter Then chkverteilenFutter.CheckState = CheckState.Checked Else chkverteilenFutter.CheckState = CheckState.Unchecked
        VerteilenVarroa = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", _
                                                        "Standbesuch\verteilenVarroa", _
                                                        "True"), "True")
        If VerteilenVarroa Then chkverteilenVarroa.CheckState = CheckState.Checked Else chkverteilenVarroa.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' This handles Click rather than CheckedChanged, so setting CheckState while loading does not
    ''' write the option back. By the time Click fires, the box has already toggled, so CheckState
    ''' is the new value.
    ''' </summary>
    Private Sub chkverteilenHonig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkverteilenHonig.Click
        If chkverteilenHonig.CheckState = CheckState.Checked Then
            ' SetValue stores a Boolean as the string "True" or "False", which is the format the
            ' read above expects.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", _
                                          "Standbesuch\verteilenHonig", _
                                          True)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", _
                                          "Standbesuch\verteilenHonig", _
                                          False)
        End If
    End Sub

    ''' <summary>
    ''' This works the same way as the honey option, with its own value name.
    ''' </summary>
    Private Sub chkverteilenFutter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkverteilenFutter.Click
        If chkverteilenFutter.CheckState = CheckState.Checked Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", _
                                          "Standbesuch\verteilenFutter", _
                                          True)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", _
                                          "Standbesuch\verteilenFutter", _
                                          False)
        End If
    End Sub

    ''' <summary>
    ''' This works the same way as the honey option, with its own value name.
    ''' </summary>
    Private Sub chkverteilenVarroa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkverteilenVarroa.Click
        If chkverteilenVarroa.CheckState = CheckState.Checked Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", _
                                          "Standbesuch\verteilenVarroa", _
                                          True)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", _
                                          "Standbesuch\verteilenVarroa", _
                                          False)
        End If
    End Sub

    Private Sub Control_Settings()
        'Text des Formulars
        Me.Text = Terms.GetMenuCaption("mnustandbesuch")
        'Controls deaktivieren
        BoxHonigernte.Enabled = False
        ' The harvest, feeding and treatment groups start disabled.
        BoxFütterung.Enabled = False
        BoxKrankheitsbehandlung.Enabled = False
        'Feinausrichtung der Kontrollvariablen
        PictureBox1.Top = 300
        DataGrid_einrichten(Me.DGVStandBesuch, 30, 30)
        'Datum des Besuchs
        txtDatum.Text = Date.Today
        'Buttons
        Control_Save_Button(False)
        ' Save and delete start disabled, so nothing can be saved or deleted right after loading.
        Control_Delete_Button(False)  'Delete Button
    End Sub

    ' Je Aufruf ein neues Formular: Load liest Stand, Combos und Bindungen neu ein (Mono wirft beim Neubinden sichtbarer Combos)
    Private Sub frmStandBesuch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

#End Region


End Class
