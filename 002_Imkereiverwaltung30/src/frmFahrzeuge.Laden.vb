' Manages the vehicle and vehicle-cost form: loading it sets captions and label texts, sets
' initial button states, loads and shows the vehicles, then loads the costs and binds the text
' boxes to BSFahrzeuge and BSFahrzeugKosten. Two toolbar handlers dispatch on the clicked button's
' Name to create, save, delete or navigate vehicles and their costs. State shared between methods
' includes KennZeichen, taken from the current vehicle row, and the NEUEKOSTEN flag, which
' separates a new cost entry from an edit of an existing row. The load order matters: grid
' settings exist before controls are configured, and data is loaded before any text box is bound.
Partial Public Class frmFahrzeuge
  Inherits System.Windows.Forms.Form

  Public WithEvents mTA As clsDbIO.clsTableAdapter

#Region " Events / Methoden "

  Private Sub frmFahrzeuge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Me.Text = Terms.GetMenuCaption("mnuFahrzeuge")

    Form_in_Form_bringen(Me)

    myDGVSettings = New clsDGVSettings(DGVFahrzeuge)
    myDGVSettingsKost = New clsDGVSettings(DGVKosten)

    Control_Settings()
    Get_Fahrzeuge()
    Fahrzeuge_anzeigen()

    ' If the vehicle list is empty, BSFahrzeuge.Current is Nothing, so the late-bound column
    ' lookup throws. KennZeichen then falls back to the literal text "Kennzeichen".
    Try
      KennZeichen = BSFahrzeuge.Current("Kennzeichen")

    Catch ex As Exception
      KennZeichen = "Kennzeichen"

    End Try

    ' The costs are loaded for the plate text currently shown in lblKennz, normalised through
    ' MyString, and not for the KennZeichen value read just above.
    Get_Fahrzeug_Kosten(MyString(lblKennz.Text))
    ' Moving to the last vehicle before binding makes the text boxes open on that row.
    BSFahrzeuge.MoveLast()
    DataGrid_einrichten(DGVFahrzeuge, 30, 30)
    DataGrid_einrichten(DGVKosten, 30, 30)
    Daten_Anbinden_Textfelder_Fahrzeuge()
    Daten_Anbinden_Textfelder_FahrzeugKosten()
    Set_Toolbar_Tooltipps()
    Text_Check(Me.Controls, False)

  End Sub

  ''' <summary>
  ''' Both grids sit 2 pixels from the left edge and are 20 pixels narrower than the form. Vehicles
  ''' start with only New and Costs enabled. Every cost button stays disabled until a cost row is
  ''' clicked.
  ''' </summary>
  Private Sub Control_Settings()

    DGVFahrzeuge.Left = 2
    DGVFahrzeuge.Width = Me.Width - 20

    DGVKosten.Left = 2
    DGVKosten.Width = Me.Width - 20

    Set_Labels_Fahrzeug()
    Set_Labels_Kosten()

    Control_Neu_Button(True)
    Control_Delete_Button(False)
    Control_Save_Button(False)
    Control_Kosten_Button(True)

    Control_Transporter(False)
    Control_Kosten_Neu_Button(False)
    Control_Kosten_Save_Button(False)
    Control_Kosten_Delete_Button(False)

  End Sub

  ''' <summary>
  ''' Clicking a cost row means an existing entry is being edited, so the new-entry flag is cleared.
  ''' Save and Delete become available.
  ''' </summary>
  Private Sub DGVKosten_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVKosten.CellClick
    NEUEKOSTEN = False
    Control_Kosten_Save_Button(True)
    Control_Kosten_Delete_Button(True)
  End Sub

  ''' <summary>
  ''' Only right clicks open the menu. Selecting the grid first gives it focus, and e.Location is
  ''' relative to the grid, so the menu appears where the click was.
  ''' </summary>
  Private Sub DGVKosten_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGVKosten.MouseClick
    If e.Button = Windows.Forms.MouseButtons.Right Then
      DGVKosten.Select()
      ContextMenuKosten.Show(DGVKosten, e.Location)
    End If
  End Sub

  ''' <summary>
  ''' This menu item deletes the current cost entry, the same action as the TSCancelK toolbar
  ''' button.
  ''' </summary>
  Private Sub ToolStripMenuItemHonigLöschen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemHonigLöschen.Click
    Kosten_löschen()
  End Sub

#Region " Datenanbindung "

  ''' <summary>
  ''' Each binding is cleared before it is added again. WinForms throws if a second binding is added
  ''' for the same property, so this method can safely run more than once.
  ''' </summary>
  Private Sub Daten_Anbinden_Textfelder_Fahrzeuge()

    'Textfelder horgen
    txtHalter.DataBindings.Clear()
    txtHalter.DataBindings.Add("Text", BSFahrzeuge, "Halter")

    txtHersteller.DataBindings.Clear()
    txtHersteller.DataBindings.Add("Text", BSFahrzeuge, "Hersteller")

    txtTyp.DataBindings.Clear()
    txtTyp.DataBindings.Add("Text", BSFahrzeuge, "Typ")

    txtHubraum.DataBindings.Clear()
    txtHubraum.DataBindings.Add("Text", BSFahrzeuge, "Hubraum")

    txtKw.DataBindings.Clear()
    txtKw.DataBindings.Add("Text", BSFahrzeuge, "Kw")

    txtKennzeichen.DataBindings.Clear()
    txtKennzeichen.DataBindings.Add("Text", BSFahrzeuge, "Kennzeichen")

    txtKaufpreis.DataBindings.Clear()
    txtKaufpreis.DataBindings.Add("Text", BSFahrzeuge, "Kaufpreis")

    txtKaufdatum.DataBindings.Clear()
    txtKaufdatum.DataBindings.Add("Text", BSFahrzeuge, "Kaufdatum")

    txtErstzulassung.DataBindings.Clear()
    txtErstzulassung.DataBindings.Add("Text", BSFahrzeuge, "Erstzulassung")

    txtTÜV.DataBindings.Clear()
    txtTÜV.DataBindings.Add("Text", BSFahrzeuge, "TÜV")

    txtBeginnKilometer.DataBindings.Clear()
    txtBeginnKilometer.DataBindings.Add("Text", BSFahrzeuge, "BeginnKilometer")

    txtkm_preis.DataBindings.Clear()
    txtkm_preis.DataBindings.Add("Text", BSFahrzeuge, "kmpreis")

  End Sub

  ''' <summary>
  ''' txtKmStand and txtKmAnfang are both bound to kmStand, so they always show the same mileage.
  ''' </summary>
  Private Sub Daten_Anbinden_Textfelder_FahrzeugKosten()

    ' Textfelder horgen
    txtKennzeichenK.DataBindings.Clear()
    txtKennzeichenK.DataBindings.Add("Text", BSFahrzeugKosten, "Kennzeichen")

    txtKDatum.DataBindings.Clear()
    txtKDatum.DataBindings.Add("Text", BSFahrzeugKosten, "Datum")

    txtKmStand.DataBindings.Clear()
    txtKmStand.DataBindings.Add("Text", BSFahrzeugKosten, "kmStand")

    txtLiter.DataBindings.Clear()
    txtLiter.DataBindings.Add("Text", BSFahrzeugKosten, "Liter")

    txtKSteuern.DataBindings.Clear()
    txtKSteuern.DataBindings.Add("Text", BSFahrzeugKosten, "Steuern")

    txtKVersicherung.DataBindings.Clear()
    txtKVersicherung.DataBindings.Add("Text", BSFahrzeugKosten, "Versicherung")

    txtKKraftstoffe.DataBindings.Clear()
    txtKKraftstoffe.DataBindings.Add("Text", BSFahrzeugKosten, "Kraftstoffe")

    txtKSonstigeKosten.DataBindings.Clear()
    txtKSonstigeKosten.DataBindings.Add("Text", BSFahrzeugKosten, "Sonstiges")

    txtKmAnfang.DataBindings.Clear()
    txtKmAnfang.DataBindings.Add("Text", BSFahrzeugKosten, "kmStand")

  End Sub

  Private Sub Set_Labels_Fahrzeug()
    ' Labels Fahrzeug
    lblHalter.Text = Terms.GetTerm("halter")
    lblHersteller.Text = Terms.GetTerm("hersteller")
    lblTyp.Text = Terms.GetTerm("fahrzeugtyp")
    lblHubraum.Text = Terms.GetTerm("hubraum")
    lblKw.Text = Terms.GetTerm("kw")
    lblKennzeichen.Text = Terms.GetTerm("fahrzeugkennzeichen")
    lblKaufpreis.Text = Terms.GetTerm("kaufpreis")
    lblKaufdatum.Text = Terms.GetTerm("kaufdatum")
    lblErstzulassung.Text = Terms.GetTerm("erstzulassung")
    lblTÜV.Text = Terms.GetTerm("tüv")
    lblBeginnKilometer.Text = Terms.GetTerm("beginnkilometer")
    lblkm_preis.Text = Terms.GetTerm("kmpreis")
  End Sub

  ''' <summary>
  ''' The K-prefixed labels copy the texts of their base labels instead of looking the terms up
  ''' again. lblDifferenz and Boxkumuliert both show the "diff" term.
  ''' </summary>
  Private Sub Set_Labels_Kosten()
    ' Labels Kosten
    lblKDatum.Text = Terms.GetTerm("datum")
    lblKKennzeichen.Text = Terms.GetTerm("fahrzeugkennzeichen")
    lblKmStand.Text = Terms.GetTerm("kilometeranzeige")
    lblSteuern.Text = Terms.GetTerm("steuern")
    lblKraftstoffe.Text = Terms.GetTerm("kraftstoff")
    lblVersicherung.Text = Terms.GetTerm("versicherung")
    lblKosten.Text = Terms.GetTerm("sonstigekosten")
    lblSchnittmenge.Text = Terms.GetTerm("durchschnitt")
    lblGesamtkosten.Text = Terms.GetTerm("gesamtkosten")
    lblLiter.Text = Terms.GetTerm("liter")
    lblKSteuern.Text = lblSteuern.Text
    lblKKraftstoffe.Text = lblKraftstoffe.Text
    lblKVersicherung.Text = lblVersicherung.Text
    lblKKosten.Text = lblKosten.Text
    lblDifferenz.Text = Terms.GetTerm("diff")
    Boxkumuliert.Text = Terms.GetTerm("diff")

  End Sub

#End Region

#Region " Kosten "

  ''' <summary>
  ''' Prepares a blank cost entry: today's date, zero in every amount field, and focus on the
  ''' mileage field. NEUEKOSTEN is set to True, the opposite of what DGVKosten_CellClick does.
  ''' </summary>
  Private Sub Textfelder_leeren_Kosten()
    ' Textfelder leeren
    txtKDatum.Text = Date.Today
    txtKmStand.Text = "0"
    txtLiter.Text = "0"
    txtKSteuern.Text = "0"
    txtKVersicherung.Text = "0"
    txtKKraftstoffe.Text = "0"
    txtKSonstigeKosten.Text = "0"
    txtKmStand.Focus()

    NEUEKOSTEN = True

  End Sub

#End Region

  ''' <summary>
  ''' One handler serves every vehicle toolbar button and dispatches on the sender's Name, read
  ''' late-bound. A name with no matching Case does nothing. TSCancel deletes the current vehicle,
  ''' and TSKosten starts a new cost entry.
  ''' </summary>
  Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSKosten.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSEinstellung.Click, TSInternet.Click, TSHelp.Click, TSExit.Click

    Dim mName As Object
    mName = sender.name

    Select Case mName
      Case "TSNeu"
        Neues_Fahrzeug_anlegen()
      Case "TSSave"
        Fahrzeuge_speichern()
      Case "TSCancel"
        Fahrzeuge_löschen()
      Case "TSKosten"
        Kosten_erfassen()
      Case "TSFirst"
        BSFahrzeuge.MoveFirst()
      Case "TSBack"
        BSFahrzeuge.MovePrevious()
      Case "TSNext"
        BSFahrzeuge.MoveNext()
      Case "TSLast"
        BSFahrzeuge.MoveLast()
      Case "TSInternet"
        Process.Start("http://www.bienenprogramm.example")
      Case "TSEinstellung"
        frmEinstellungen.Show()
      Case "TSHelp"
        Hilfe_aufrufen()
      Case "TSExit"
        Me.Close()
    End Select

  End Sub

  ''' <summary>
  ''' Cost toolbar counterpart. The navigation buttons move only BSFahrzeugKosten. TSCar switches
  ''' back to editing the vehicle.
  ''' </summary>
  Private Sub TSNeuK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeuK.Click, TSSaveK.Click, TSCancelK.Click, TSCar.Click, TSFirstK.Click, TSBackK.Click, TSNextK.Click, TSLastK.Click

    Dim mName As Object
    mName = sender.name

    Select Case mName
      Case "TSNeuK"
        Kosten_erfassen()
      Case "TSSaveK"
        Kosten_speichern()
      Case "TSCancelK"
        Kosten_löschen()
      Case "TSCar"
        Fahrzeug_Eingabe_ändern()
      Case "TSFirstK"
        BSFahrzeugKosten.MoveFirst()
      Case "TSBackK"
        BSFahrzeugKosten.MovePrevious()
      Case "TSNextK"
        BSFahrzeugKosten.MoveNext()
      Case "TSLastK"
        BSFahrzeugKosten.MoveLast()
    End Select

  End Sub

#End Region

End Class
