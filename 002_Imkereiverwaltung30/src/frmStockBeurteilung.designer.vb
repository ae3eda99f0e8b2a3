Partial Class frmStockBeurteilung
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockBeurteilung))
        Me.txtFutterFest2 = New System.Windows.Forms.TextBox
        Me.txtFutterflüssig2 = New System.Windows.Forms.TextBox
        Me.lblErnteGesamt = New System.Windows.Forms.Label
        Me.lblSchwarmneigung = New System.Windows.Forms.Label
        Me.lblVarroaAusräumrate = New System.Windows.Forms.Label
        Me.lblVarroabefall = New System.Windows.Forms.Label
        Me.txtFutterVorrat2 = New System.Windows.Forms.TextBox
        Me.BSBeurteilung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxWaben = New System.Windows.Forms.GroupBox
        Me.chkwirrbau = New System.Windows.Forms.CheckBox
        Me.Panel_Waben = New System.Windows.Forms.Panel
        Me.txtWichtungWabenbelagert = New System.Windows.Forms.TextBox
        Me.txtWichtungWirrbau = New System.Windows.Forms.TextBox
        Me.txtWichtungBrut = New System.Windows.Forms.TextBox
        Me.txtWichtungWabenStetigkeit = New System.Windows.Forms.TextBox
        Me.txtWichtungWabensitz = New System.Windows.Forms.TextBox
        Me.txtWichtungWabenbau = New System.Windows.Forms.TextBox
        Me.chkwabenbelagert = New System.Windows.Forms.CheckBox
        Me.txtWirrbau = New System.Windows.Forms.TextBox
        Me.chkwabenstetigkeit = New System.Windows.Forms.CheckBox
        Me.lblSummeWirrbau = New System.Windows.Forms.Label
        Me.chkwabenBrut = New System.Windows.Forms.CheckBox
        Me.lblSummeWabenstetigkeit = New System.Windows.Forms.Label
        Me.chkwabenbau = New System.Windows.Forms.CheckBox
        Me.lblSummeWabenbau = New System.Windows.Forms.Label
        Me.chkwabensitz = New System.Windows.Forms.CheckBox
        Me.lblSummeWabensitz = New System.Windows.Forms.Label
        Me.lblSummeBrut = New System.Windows.Forms.Label
        Me.lblSummeBelagert = New System.Windows.Forms.Label
        Me.txtWabenstetigkeit = New System.Windows.Forms.TextBox
        Me.txtWabenbau = New System.Windows.Forms.TextBox
        Me.txtWabenBrut = New System.Windows.Forms.TextBox
        Me.txtBelagert = New System.Windows.Forms.TextBox
        Me.txtWabensitz = New System.Windows.Forms.TextBox
        Me.lblWabensitz = New System.Windows.Forms.Label
        Me.lblWirrbau = New System.Windows.Forms.Label
        Me.lblBrut = New System.Windows.Forms.Label
        Me.lblbelagert = New System.Windows.Forms.Label
        Me.lblWabenstetigkeit = New System.Windows.Forms.Label
        Me.lblWabenbau = New System.Windows.Forms.Label
        Me.BoxBeurteilung = New System.Windows.Forms.GroupBox
        Me.chkvolksstaerke = New System.Windows.Forms.CheckBox
        Me.Panel_Beurteilung = New System.Windows.Forms.Panel
        Me.btnSaveWichtung = New System.Windows.Forms.Button
        Me.txtWichtungSanftmut = New System.Windows.Forms.TextBox
        Me.txtWichtungSchwarm = New System.Windows.Forms.TextBox
        Me.txtWichtungVolksstaerke = New System.Windows.Forms.TextBox
        Me.chksanftmut = New System.Windows.Forms.CheckBox
        Me.lblSummeVolksstärke = New System.Windows.Forms.Label
        Me.chkschwarm = New System.Windows.Forms.CheckBox
        Me.txtVolksstärke = New System.Windows.Forms.TextBox
        Me.lblVolksstärke = New System.Windows.Forms.Label
        Me.lblSummeSchwarmneigung = New System.Windows.Forms.Label
        Me.lblSummeSanftmut = New System.Windows.Forms.Label
        Me.txtSchwarmneigung = New System.Windows.Forms.TextBox
        Me.lblSanftmut = New System.Windows.Forms.Label
        Me.txtSanftmut = New System.Windows.Forms.TextBox
        Me.BoxVarroa = New System.Windows.Forms.GroupBox
        Me.txtVarroa = New System.Windows.Forms.TextBox
        Me.lblSummeVarroa = New System.Windows.Forms.Label
        Me.txtWichtungVarroa = New System.Windows.Forms.TextBox
        Me.btnKrankheiten = New System.Windows.Forms.Button
        Me.txtVarroaAnfangsbefall = New System.Windows.Forms.TextBox
        Me.txtVarroaGramm = New System.Windows.Forms.TextBox
        Me.txtVarroaTage = New System.Windows.Forms.TextBox
        Me.lblVarroaAnfangsbefall = New System.Windows.Forms.Label
        Me.lblVarroaGramm = New System.Windows.Forms.Label
        Me.lblVarroaAnzahlTage = New System.Windows.Forms.Label
        Me.txtVarroaAusräumrate = New System.Windows.Forms.TextBox
        Me.txtVarroaBefall = New System.Windows.Forms.TextBox
        Me.chkvarroa = New System.Windows.Forms.CheckBox
        Me.txtHonigernte = New System.Windows.Forms.TextBox
        Me.BoxHonig = New System.Windows.Forms.GroupBox
        Me.lblSummeHonigernte = New System.Windows.Forms.Label
        Me.txtWichtungHonig = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblKg7 = New System.Windows.Forms.Label
        Me.txtHonigGesamteErnte = New System.Windows.Forms.TextBox
        Me.txtHonigGesamt = New System.Windows.Forms.TextBox
        Me.txtHonigGesamt1 = New System.Windows.Forms.TextBox
        Me.lblSummeHonig = New System.Windows.Forms.Label
        Me.lblJetzt = New System.Windows.Forms.Label
        Me.lblJetzt1 = New System.Windows.Forms.Label
        Me.lblJetzt2 = New System.Windows.Forms.Label
        Me.txtHonigErtragSommerSumme = New System.Windows.Forms.TextBox
        Me.txtHonigErtragFrühSumme = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSpätSumme = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSommer = New System.Windows.Forms.TextBox
        Me.txtHonigErtragFrüh = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSpät = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSommer1 = New System.Windows.Forms.TextBox
        Me.txtHonigErtragFrüh1 = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSpät1 = New System.Windows.Forms.TextBox
        Me.btnHonig = New System.Windows.Forms.Button
        Me.lblKg3 = New System.Windows.Forms.Label
        Me.lblKg2 = New System.Windows.Forms.Label
        Me.lblKg1 = New System.Windows.Forms.Label
        Me.txtHonigGesamt2 = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSommer2 = New System.Windows.Forms.TextBox
        Me.lblErnteSpät = New System.Windows.Forms.Label
        Me.txtHonigErtragFrüh2 = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSpät2 = New System.Windows.Forms.TextBox
        Me.lblErnteSommer = New System.Windows.Forms.Label
        Me.lblErnteFrüh = New System.Windows.Forms.Label
        Me.chkHonig = New System.Windows.Forms.CheckBox
        Me.lblFutter = New System.Windows.Forms.Label
        Me.BoxFutter = New System.Windows.Forms.GroupBox
        Me.lblSummeFutter = New System.Windows.Forms.Label
        Me.lblJetztF = New System.Windows.Forms.Label
        Me.lblJetzt1F = New System.Windows.Forms.Label
        Me.lblJetzt2F = New System.Windows.Forms.Label
        Me.txtFutterFestSumme = New System.Windows.Forms.TextBox
        Me.txtFutterflüssigSumme = New System.Windows.Forms.TextBox
        Me.txtFutterFest = New System.Windows.Forms.TextBox
        Me.txtFutterflüssig = New System.Windows.Forms.TextBox
        Me.txtFutterFest1 = New System.Windows.Forms.TextBox
        Me.txtFutterflüssig1 = New System.Windows.Forms.TextBox
        Me.lblKg5 = New System.Windows.Forms.Label
        Me.lblKg4 = New System.Windows.Forms.Label
        Me.btnFutter = New System.Windows.Forms.Button
        Me.lblFutterFest = New System.Windows.Forms.Label
        Me.lblFutterFlüssig = New System.Windows.Forms.Label
        Me.BoxSonstiges = New System.Windows.Forms.GroupBox
        Me.chkWachs = New System.Windows.Forms.CheckBox
        Me.chkVitalitätBienen = New System.Windows.Forms.CheckBox
        Me.Panel_Sonstiges = New System.Windows.Forms.Panel
        Me.txtWichtungVitalBienen = New System.Windows.Forms.TextBox
        Me.txtWichtungVitalBrut = New System.Windows.Forms.TextBox
        Me.txtWichtungWachs = New System.Windows.Forms.TextBox
        Me.txtWichtungWinter = New System.Windows.Forms.TextBox
        Me.txtWichtungPropolis = New System.Windows.Forms.TextBox
        Me.txtWichtungFruehjahr = New System.Windows.Forms.TextBox
        Me.txtWichtungPollen = New System.Windows.Forms.TextBox
        Me.txtWichtungFruchtbarkeit = New System.Windows.Forms.TextBox
        Me.lblSummeWachs = New System.Windows.Forms.Label
        Me.chkPropolis = New System.Windows.Forms.CheckBox
        Me.chkvitalitaetbrut = New System.Windows.Forms.CheckBox
        Me.lblSummePropolis = New System.Windows.Forms.Label
        Me.lblSummePolleneintrag = New System.Windows.Forms.Label
        Me.chkPolleneintrag = New System.Windows.Forms.CheckBox
        Me.chkWinter = New System.Windows.Forms.CheckBox
        Me.lblSummeFruchtbarkeit = New System.Windows.Forms.Label
        Me.lblSummeFrühjahrsentwicklung = New System.Windows.Forms.Label
        Me.chkFruchtbarkeit = New System.Windows.Forms.CheckBox
        Me.chkFruehjahr = New System.Windows.Forms.CheckBox
        Me.lblSummeWinterfestigkeit = New System.Windows.Forms.Label
        Me.lblSummeVitalitätBrut = New System.Windows.Forms.Label
        Me.lblSummeVitalitätBienen = New System.Windows.Forms.Label
        Me.txtWachsertrag = New System.Windows.Forms.TextBox
        Me.txtPolleneintrag = New System.Windows.Forms.TextBox
        Me.txtPropolis = New System.Windows.Forms.TextBox
        Me.txtFruchtbarkeit = New System.Windows.Forms.TextBox
        Me.txtFrühjahrsentwicklung = New System.Windows.Forms.TextBox
        Me.txtVitalitätBrut = New System.Windows.Forms.TextBox
        Me.txtVitalitätBienen = New System.Windows.Forms.TextBox
        Me.txtWinterfestigkeit = New System.Windows.Forms.TextBox
        Me.lblWachs = New System.Windows.Forms.Label
        Me.lblPropolis = New System.Windows.Forms.Label
        Me.lblPolleneintrag = New System.Windows.Forms.Label
        Me.lblFruchtbarkeit = New System.Windows.Forms.Label
        Me.lblFrühjahrsentwicklung = New System.Windows.Forms.Label
        Me.lblWinterfestigkeit = New System.Windows.Forms.Label
        Me.lblVitalitätBrut = New System.Windows.Forms.Label
        Me.lblVitalitätBienen = New System.Windows.Forms.Label
        Me.BoxKrankheiten = New System.Windows.Forms.GroupBox
        Me.lblKrankheiten = New System.Windows.Forms.Label
        Me.txtSonstigeKrankheit = New System.Windows.Forms.TextBox
        Me.chkAmerikFaulbrut = New System.Windows.Forms.CheckBox
        Me.chkEuropFaulbrut = New System.Windows.Forms.CheckBox
        Me.chkVirusbefall = New System.Windows.Forms.CheckBox
        Me.chkParalyse = New System.Windows.Forms.CheckBox
        Me.chkTracheenmilbe = New System.Windows.Forms.CheckBox
        Me.chkAmöbenruhr = New System.Windows.Forms.CheckBox
        Me.chkNosematose = New System.Windows.Forms.CheckBox
        Me.chkSteinbrut = New System.Windows.Forms.CheckBox
        Me.chkSackbrut = New System.Windows.Forms.CheckBox
        Me.chkKalkbrut = New System.Windows.Forms.CheckBox
        Me.txtZuchtbuchNr = New System.Windows.Forms.TextBox
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.txtErfassungstag = New System.Windows.Forms.TextBox
        Me.lblDatum = New System.Windows.Forms.Label
        Me.lblZuchtbuchNummer = New System.Windows.Forms.Label
        Me.lblBemerkung = New System.Windows.Forms.Label
        Me.DGVUrteil = New System.Windows.Forms.DataGridView
        Me.lblAnzahlBewertung = New System.Windows.Forms.Label
        Me.lblBeurteilungen = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.BSHonig = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSFutter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxKönigin = New System.Windows.Forms.GroupBox
        Me.lblProzentGesamt = New System.Windows.Forms.Label
        Me.chkStifte = New System.Windows.Forms.CheckBox
        Me.chkKöZellen = New System.Windows.Forms.CheckBox
        Me.chkKögesehen = New System.Windows.Forms.CheckBox
        Me.txtKöniginZellen = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnTabelleweg = New System.Windows.Forms.Button
        Me.lblWertungSystem = New System.Windows.Forms.Label
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSZuchtbuch = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrintErgebnis = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.TSVorbelegung = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSTabelle = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TSWichtung = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.lblPruefvolk = New System.Windows.Forms.Label
        Me.lblPruefgruppe = New System.Windows.Forms.Label
        Me.GroupPruef = New System.Windows.Forms.GroupBox
        Me.BSWichtung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSErgebnisse = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxWaben.SuspendLayout()
        Me.Panel_Waben.SuspendLayout()
        Me.BoxBeurteilung.SuspendLayout()
        Me.Panel_Beurteilung.SuspendLayout()
        Me.BoxVarroa.SuspendLayout()
        Me.BoxHonig.SuspendLayout()
        Me.BoxFutter.SuspendLayout()
        Me.BoxSonstiges.SuspendLayout()
        Me.Panel_Sonstiges.SuspendLayout()
        Me.BoxKrankheiten.SuspendLayout()
        CType(Me.DGVUrteil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxKönigin.SuspendLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZuchtbuch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.GroupPruef.SuspendLayout()
        CType(Me.BSWichtung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSErgebnisse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFutterFest2
        '
        Me.txtFutterFest2.Enabled = False
        Me.txtFutterFest2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterFest2.Location = New System.Drawing.Point(214, 68)
        Me.txtFutterFest2.Name = "txtFutterFest2"
        Me.txtFutterFest2.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterFest2.TabIndex = 1
        Me.txtFutterFest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterFest2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterflüssig2
        '
        Me.txtFutterflüssig2.Enabled = False
        Me.txtFutterflüssig2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterflüssig2.Location = New System.Drawing.Point(214, 40)
        Me.txtFutterflüssig2.Name = "txtFutterflüssig2"
        Me.txtFutterflüssig2.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterflüssig2.TabIndex = 0
        Me.txtFutterflüssig2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterflüssig2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblErnteGesamt
        '
        Me.lblErnteGesamt.AutoSize = True
        Me.lblErnteGesamt.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteGesamt.ForeColor = System.Drawing.Color.Black
        Me.lblErnteGesamt.Location = New System.Drawing.Point(10, 125)
        Me.lblErnteGesamt.Name = "lblErnteGesamt"
        Me.lblErnteGesamt.Size = New System.Drawing.Size(42, 14)
        Me.lblErnteGesamt.TabIndex = 5
        Me.lblErnteGesamt.Text = "Ernte"
        Me.ToolTip1.SetToolTip(Me.lblErnteGesamt, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblSchwarmneigung
        '
        Me.lblSchwarmneigung.AutoSize = True
        Me.lblSchwarmneigung.BackColor = System.Drawing.SystemColors.Control
        Me.lblSchwarmneigung.ForeColor = System.Drawing.Color.Black
        Me.lblSchwarmneigung.Location = New System.Drawing.Point(28, 49)
        Me.lblSchwarmneigung.Name = "lblSchwarmneigung"
        Me.lblSchwarmneigung.Size = New System.Drawing.Size(121, 14)
        Me.lblSchwarmneigung.TabIndex = 4
        Me.lblSchwarmneigung.Text = "Schwarmneigung"
        '
        'lblVarroaAusräumrate
        '
        Me.lblVarroaAusräumrate.AutoSize = True
        Me.lblVarroaAusräumrate.BackColor = System.Drawing.SystemColors.Control
        Me.lblVarroaAusräumrate.ForeColor = System.Drawing.Color.Black
        Me.lblVarroaAusräumrate.Location = New System.Drawing.Point(10, 143)
        Me.lblVarroaAusräumrate.Name = "lblVarroaAusräumrate"
        Me.lblVarroaAusräumrate.Size = New System.Drawing.Size(127, 14)
        Me.lblVarroaAusräumrate.TabIndex = 2
        Me.lblVarroaAusräumrate.Text = "Ausräumrate in %"
        '
        'lblVarroabefall
        '
        Me.lblVarroabefall.AutoSize = True
        Me.lblVarroabefall.BackColor = System.Drawing.SystemColors.Control
        Me.lblVarroabefall.ForeColor = System.Drawing.Color.Black
        Me.lblVarroabefall.Location = New System.Drawing.Point(10, 87)
        Me.lblVarroabefall.Name = "lblVarroabefall"
        Me.lblVarroabefall.Size = New System.Drawing.Size(168, 14)
        Me.lblVarroabefall.TabIndex = 1
        Me.lblVarroabefall.Text = "Befall ( Anzahl Varroen)"
        '
        'txtFutterVorrat2
        '
        Me.txtFutterVorrat2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterVorrat2.Location = New System.Drawing.Point(388, 96)
        Me.txtFutterVorrat2.Name = "txtFutterVorrat2"
        Me.txtFutterVorrat2.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterVorrat2.TabIndex = 2
        Me.txtFutterVorrat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterVorrat2, "Futter im Bienenstock(Brutwaben)")
        '
        'BoxWaben
        '
        Me.BoxWaben.BackColor = System.Drawing.SystemColors.Control
        Me.BoxWaben.Controls.Add(Me.chkwirrbau)
        Me.BoxWaben.Controls.Add(Me.Panel_Waben)
        Me.BoxWaben.Controls.Add(Me.chkwabenbelagert)
        Me.BoxWaben.Controls.Add(Me.txtWirrbau)
        Me.BoxWaben.Controls.Add(Me.chkwabenstetigkeit)
        Me.BoxWaben.Controls.Add(Me.lblSummeWirrbau)
        Me.BoxWaben.Controls.Add(Me.chkwabenBrut)
        Me.BoxWaben.Controls.Add(Me.lblSummeWabenstetigkeit)
        Me.BoxWaben.Controls.Add(Me.chkwabenbau)
        Me.BoxWaben.Controls.Add(Me.lblSummeWabenbau)
        Me.BoxWaben.Controls.Add(Me.chkwabensitz)
        Me.BoxWaben.Controls.Add(Me.lblSummeWabensitz)
        Me.BoxWaben.Controls.Add(Me.lblSummeBrut)
        Me.BoxWaben.Controls.Add(Me.lblSummeBelagert)
        Me.BoxWaben.Controls.Add(Me.txtWabenstetigkeit)
        Me.BoxWaben.Controls.Add(Me.txtWabenbau)
        Me.BoxWaben.Controls.Add(Me.txtWabenBrut)
        Me.BoxWaben.Controls.Add(Me.txtBelagert)
        Me.BoxWaben.Controls.Add(Me.txtWabensitz)
        Me.BoxWaben.Controls.Add(Me.lblWabensitz)
        Me.BoxWaben.Controls.Add(Me.lblWirrbau)
        Me.BoxWaben.Controls.Add(Me.lblBrut)
        Me.BoxWaben.Controls.Add(Me.lblbelagert)
        Me.BoxWaben.Controls.Add(Me.lblWabenstetigkeit)
        Me.BoxWaben.Controls.Add(Me.lblWabenbau)
        Me.BoxWaben.Location = New System.Drawing.Point(10, 225)
        Me.BoxWaben.Name = "BoxWaben"
        Me.BoxWaben.Size = New System.Drawing.Size(342, 195)
        Me.BoxWaben.TabIndex = 2
        Me.BoxWaben.TabStop = False
        Me.BoxWaben.Text = "Waben"
        '
        'chkwirrbau
        '
        Me.chkwirrbau.AutoSize = True
        Me.chkwirrbau.Location = New System.Drawing.Point(5, 168)
        Me.chkwirrbau.Name = "chkwirrbau"
        Me.chkwirrbau.Size = New System.Drawing.Size(15, 14)
        Me.chkwirrbau.TabIndex = 40
        Me.chkwirrbau.UseVisualStyleBackColor = True
        '
        'Panel_Waben
        '
        Me.Panel_Waben.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Waben.Controls.Add(Me.txtWichtungWabenbelagert)
        Me.Panel_Waben.Controls.Add(Me.txtWichtungWirrbau)
        Me.Panel_Waben.Controls.Add(Me.txtWichtungBrut)
        Me.Panel_Waben.Controls.Add(Me.txtWichtungWabenStetigkeit)
        Me.Panel_Waben.Controls.Add(Me.txtWichtungWabensitz)
        Me.Panel_Waben.Controls.Add(Me.txtWichtungWabenbau)
        Me.Panel_Waben.Location = New System.Drawing.Point(240, 10)
        Me.Panel_Waben.Name = "Panel_Waben"
        Me.Panel_Waben.Size = New System.Drawing.Size(96, 179)
        Me.Panel_Waben.TabIndex = 41
        '
        'txtWichtungWabenbelagert
        '
        Me.txtWichtungWabenbelagert.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWabenbelagert.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWabenbelagert.Location = New System.Drawing.Point(3, 2)
        Me.txtWichtungWabenbelagert.Name = "txtWichtungWabenbelagert"
        Me.txtWichtungWabenbelagert.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWabenbelagert.TabIndex = 29
        Me.txtWichtungWabenbelagert.Text = "0"
        Me.txtWichtungWabenbelagert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungWirrbau
        '
        Me.txtWichtungWirrbau.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWirrbau.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWirrbau.Location = New System.Drawing.Point(3, 148)
        Me.txtWichtungWirrbau.Name = "txtWichtungWirrbau"
        Me.txtWichtungWirrbau.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWirrbau.TabIndex = 39
        Me.txtWichtungWirrbau.Text = "0"
        Me.txtWichtungWirrbau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungBrut
        '
        Me.txtWichtungBrut.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungBrut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungBrut.Location = New System.Drawing.Point(3, 31)
        Me.txtWichtungBrut.Name = "txtWichtungBrut"
        Me.txtWichtungBrut.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungBrut.TabIndex = 31
        Me.txtWichtungBrut.Text = "0"
        Me.txtWichtungBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungWabenStetigkeit
        '
        Me.txtWichtungWabenStetigkeit.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWabenStetigkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWabenStetigkeit.Location = New System.Drawing.Point(3, 117)
        Me.txtWichtungWabenStetigkeit.Name = "txtWichtungWabenStetigkeit"
        Me.txtWichtungWabenStetigkeit.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWabenStetigkeit.TabIndex = 37
        Me.txtWichtungWabenStetigkeit.Text = "0"
        Me.txtWichtungWabenStetigkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungWabensitz
        '
        Me.txtWichtungWabensitz.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWabensitz.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWabensitz.Location = New System.Drawing.Point(3, 60)
        Me.txtWichtungWabensitz.Name = "txtWichtungWabensitz"
        Me.txtWichtungWabensitz.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWabensitz.TabIndex = 33
        Me.txtWichtungWabensitz.Text = "0"
        Me.txtWichtungWabensitz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungWabenbau
        '
        Me.txtWichtungWabenbau.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWabenbau.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWabenbau.Location = New System.Drawing.Point(3, 89)
        Me.txtWichtungWabenbau.Name = "txtWichtungWabenbau"
        Me.txtWichtungWabenbau.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWabenbau.TabIndex = 35
        Me.txtWichtungWabenbau.Text = "0"
        Me.txtWichtungWabenbau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkwabenbelagert
        '
        Me.chkwabenbelagert.AutoSize = True
        Me.chkwabenbelagert.Location = New System.Drawing.Point(5, 24)
        Me.chkwabenbelagert.Name = "chkwabenbelagert"
        Me.chkwabenbelagert.Size = New System.Drawing.Size(15, 14)
        Me.chkwabenbelagert.TabIndex = 30
        Me.chkwabenbelagert.UseVisualStyleBackColor = True
        '
        'txtWirrbau
        '
        Me.txtWirrbau.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWirrbau.Location = New System.Drawing.Point(200, 161)
        Me.txtWirrbau.MaxLength = 4
        Me.txtWirrbau.Name = "txtWirrbau"
        Me.txtWirrbau.Size = New System.Drawing.Size(40, 22)
        Me.txtWirrbau.TabIndex = 8
        Me.txtWirrbau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkwabenstetigkeit
        '
        Me.chkwabenstetigkeit.AutoSize = True
        Me.chkwabenstetigkeit.Location = New System.Drawing.Point(5, 141)
        Me.chkwabenstetigkeit.Name = "chkwabenstetigkeit"
        Me.chkwabenstetigkeit.Size = New System.Drawing.Size(15, 14)
        Me.chkwabenstetigkeit.TabIndex = 38
        Me.chkwabenstetigkeit.UseVisualStyleBackColor = True
        '
        'lblSummeWirrbau
        '
        Me.lblSummeWirrbau.AutoSize = True
        Me.lblSummeWirrbau.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeWirrbau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeWirrbau.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeWirrbau.Location = New System.Drawing.Point(240, 161)
        Me.lblSummeWirrbau.Name = "lblSummeWirrbau"
        Me.lblSummeWirrbau.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeWirrbau.TabIndex = 17
        Me.lblSummeWirrbau.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeWirrbau, "Durchschnittswert")
        '
        'chkwabenBrut
        '
        Me.chkwabenBrut.AutoSize = True
        Me.chkwabenBrut.Location = New System.Drawing.Point(5, 53)
        Me.chkwabenBrut.Name = "chkwabenBrut"
        Me.chkwabenBrut.Size = New System.Drawing.Size(15, 14)
        Me.chkwabenBrut.TabIndex = 32
        Me.chkwabenBrut.UseVisualStyleBackColor = True
        '
        'lblSummeWabenstetigkeit
        '
        Me.lblSummeWabenstetigkeit.AutoSize = True
        Me.lblSummeWabenstetigkeit.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeWabenstetigkeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeWabenstetigkeit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeWabenstetigkeit.Location = New System.Drawing.Point(240, 131)
        Me.lblSummeWabenstetigkeit.Name = "lblSummeWabenstetigkeit"
        Me.lblSummeWabenstetigkeit.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeWabenstetigkeit.TabIndex = 16
        Me.lblSummeWabenstetigkeit.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeWabenstetigkeit, "Durchschnittswert")
        '
        'chkwabenbau
        '
        Me.chkwabenbau.AutoSize = True
        Me.chkwabenbau.Location = New System.Drawing.Point(5, 110)
        Me.chkwabenbau.Name = "chkwabenbau"
        Me.chkwabenbau.Size = New System.Drawing.Size(15, 14)
        Me.chkwabenbau.TabIndex = 36
        Me.chkwabenbau.UseVisualStyleBackColor = True
        '
        'lblSummeWabenbau
        '
        Me.lblSummeWabenbau.AutoSize = True
        Me.lblSummeWabenbau.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeWabenbau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeWabenbau.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeWabenbau.Location = New System.Drawing.Point(240, 102)
        Me.lblSummeWabenbau.Name = "lblSummeWabenbau"
        Me.lblSummeWabenbau.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeWabenbau.TabIndex = 15
        Me.lblSummeWabenbau.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeWabenbau, "Durchschnittswert")
        '
        'chkwabensitz
        '
        Me.chkwabensitz.AutoSize = True
        Me.chkwabensitz.Location = New System.Drawing.Point(5, 82)
        Me.chkwabensitz.Name = "chkwabensitz"
        Me.chkwabensitz.Size = New System.Drawing.Size(15, 14)
        Me.chkwabensitz.TabIndex = 34
        Me.chkwabensitz.UseVisualStyleBackColor = True
        '
        'lblSummeWabensitz
        '
        Me.lblSummeWabensitz.AutoSize = True
        Me.lblSummeWabensitz.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeWabensitz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeWabensitz.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeWabensitz.Location = New System.Drawing.Point(240, 73)
        Me.lblSummeWabensitz.Name = "lblSummeWabensitz"
        Me.lblSummeWabensitz.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeWabensitz.TabIndex = 14
        Me.lblSummeWabensitz.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeWabensitz, "Durchschnittswert")
        '
        'lblSummeBrut
        '
        Me.lblSummeBrut.AutoSize = True
        Me.lblSummeBrut.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeBrut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeBrut.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeBrut.Location = New System.Drawing.Point(240, 44)
        Me.lblSummeBrut.Name = "lblSummeBrut"
        Me.lblSummeBrut.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeBrut.TabIndex = 13
        Me.lblSummeBrut.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeBrut, "Durchschnittswert")
        '
        'lblSummeBelagert
        '
        Me.lblSummeBelagert.AutoSize = True
        Me.lblSummeBelagert.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeBelagert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeBelagert.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeBelagert.Location = New System.Drawing.Point(240, 15)
        Me.lblSummeBelagert.Name = "lblSummeBelagert"
        Me.lblSummeBelagert.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeBelagert.TabIndex = 12
        Me.lblSummeBelagert.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeBelagert, "Durchschnittswert")
        '
        'txtWabenstetigkeit
        '
        Me.txtWabenstetigkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWabenstetigkeit.Location = New System.Drawing.Point(200, 131)
        Me.txtWabenstetigkeit.MaxLength = 4
        Me.txtWabenstetigkeit.Name = "txtWabenstetigkeit"
        Me.txtWabenstetigkeit.Size = New System.Drawing.Size(40, 22)
        Me.txtWabenstetigkeit.TabIndex = 7
        Me.txtWabenstetigkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWabenbau
        '
        Me.txtWabenbau.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWabenbau.Location = New System.Drawing.Point(200, 102)
        Me.txtWabenbau.MaxLength = 4
        Me.txtWabenbau.Name = "txtWabenbau"
        Me.txtWabenbau.Size = New System.Drawing.Size(40, 22)
        Me.txtWabenbau.TabIndex = 6
        Me.txtWabenbau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWabenBrut
        '
        Me.txtWabenBrut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWabenBrut.Location = New System.Drawing.Point(200, 44)
        Me.txtWabenBrut.MaxLength = 4
        Me.txtWabenBrut.Name = "txtWabenBrut"
        Me.txtWabenBrut.Size = New System.Drawing.Size(40, 22)
        Me.txtWabenBrut.TabIndex = 3
        Me.txtWabenBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBelagert
        '
        Me.txtBelagert.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelagert.Location = New System.Drawing.Point(200, 15)
        Me.txtBelagert.MaxLength = 4
        Me.txtBelagert.Name = "txtBelagert"
        Me.txtBelagert.Size = New System.Drawing.Size(40, 22)
        Me.txtBelagert.TabIndex = 3
        Me.txtBelagert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWabensitz
        '
        Me.txtWabensitz.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWabensitz.Location = New System.Drawing.Point(200, 73)
        Me.txtWabensitz.MaxLength = 4
        Me.txtWabensitz.Name = "txtWabensitz"
        Me.txtWabensitz.Size = New System.Drawing.Size(40, 22)
        Me.txtWabensitz.TabIndex = 5
        Me.txtWabensitz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWabensitz
        '
        Me.lblWabensitz.AutoSize = True
        Me.lblWabensitz.BackColor = System.Drawing.SystemColors.Control
        Me.lblWabensitz.ForeColor = System.Drawing.Color.Black
        Me.lblWabensitz.Location = New System.Drawing.Point(25, 81)
        Me.lblWabensitz.Name = "lblWabensitz"
        Me.lblWabensitz.Size = New System.Drawing.Size(76, 14)
        Me.lblWabensitz.TabIndex = 4
        Me.lblWabensitz.Text = "Wabensitz"
        '
        'lblWirrbau
        '
        Me.lblWirrbau.AutoSize = True
        Me.lblWirrbau.Location = New System.Drawing.Point(25, 169)
        Me.lblWirrbau.Name = "lblWirrbau"
        Me.lblWirrbau.Size = New System.Drawing.Size(61, 14)
        Me.lblWirrbau.TabIndex = 10
        Me.lblWirrbau.Text = "Wirrbau"
        '
        'lblBrut
        '
        Me.lblBrut.AutoSize = True
        Me.lblBrut.Location = New System.Drawing.Point(25, 53)
        Me.lblBrut.Name = "lblBrut"
        Me.lblBrut.Size = New System.Drawing.Size(35, 14)
        Me.lblBrut.TabIndex = 2
        Me.lblBrut.Text = "Brut"
        '
        'lblbelagert
        '
        Me.lblbelagert.AutoSize = True
        Me.lblbelagert.BackColor = System.Drawing.SystemColors.Control
        Me.lblbelagert.Location = New System.Drawing.Point(25, 23)
        Me.lblbelagert.Name = "lblbelagert"
        Me.lblbelagert.Size = New System.Drawing.Size(63, 14)
        Me.lblbelagert.TabIndex = 0
        Me.lblbelagert.Text = "Belagert"
        '
        'lblWabenstetigkeit
        '
        Me.lblWabenstetigkeit.AutoSize = True
        Me.lblWabenstetigkeit.Location = New System.Drawing.Point(25, 140)
        Me.lblWabenstetigkeit.Name = "lblWabenstetigkeit"
        Me.lblWabenstetigkeit.Size = New System.Drawing.Size(115, 14)
        Me.lblWabenstetigkeit.TabIndex = 8
        Me.lblWabenstetigkeit.Text = "Wabenstetigkeit"
        '
        'lblWabenbau
        '
        Me.lblWabenbau.AutoSize = True
        Me.lblWabenbau.BackColor = System.Drawing.SystemColors.Control
        Me.lblWabenbau.Location = New System.Drawing.Point(25, 111)
        Me.lblWabenbau.Name = "lblWabenbau"
        Me.lblWabenbau.Size = New System.Drawing.Size(77, 14)
        Me.lblWabenbau.TabIndex = 6
        Me.lblWabenbau.Text = "Wabenbau"
        '
        'BoxBeurteilung
        '
        Me.BoxBeurteilung.Controls.Add(Me.chkvolksstaerke)
        Me.BoxBeurteilung.Controls.Add(Me.Panel_Beurteilung)
        Me.BoxBeurteilung.Controls.Add(Me.chksanftmut)
        Me.BoxBeurteilung.Controls.Add(Me.lblSummeVolksstärke)
        Me.BoxBeurteilung.Controls.Add(Me.chkschwarm)
        Me.BoxBeurteilung.Controls.Add(Me.txtVolksstärke)
        Me.BoxBeurteilung.Controls.Add(Me.lblVolksstärke)
        Me.BoxBeurteilung.Controls.Add(Me.lblSummeSchwarmneigung)
        Me.BoxBeurteilung.Controls.Add(Me.lblSummeSanftmut)
        Me.BoxBeurteilung.Controls.Add(Me.txtSchwarmneigung)
        Me.BoxBeurteilung.Controls.Add(Me.lblSanftmut)
        Me.BoxBeurteilung.Controls.Add(Me.lblSchwarmneigung)
        Me.BoxBeurteilung.Controls.Add(Me.txtSanftmut)
        Me.BoxBeurteilung.Location = New System.Drawing.Point(10, 110)
        Me.BoxBeurteilung.Name = "BoxBeurteilung"
        Me.BoxBeurteilung.Size = New System.Drawing.Size(342, 110)
        Me.BoxBeurteilung.TabIndex = 3
        Me.BoxBeurteilung.TabStop = False
        Me.BoxBeurteilung.Text = "Beurteilung"
        '
        'chkvolksstaerke
        '
        Me.chkvolksstaerke.AutoSize = True
        Me.chkvolksstaerke.Location = New System.Drawing.Point(5, 77)
        Me.chkvolksstaerke.Name = "chkvolksstaerke"
        Me.chkvolksstaerke.Size = New System.Drawing.Size(15, 14)
        Me.chkvolksstaerke.TabIndex = 28
        Me.chkvolksstaerke.UseVisualStyleBackColor = True
        '
        'Panel_Beurteilung
        '
        Me.Panel_Beurteilung.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Beurteilung.Controls.Add(Me.btnSaveWichtung)
        Me.Panel_Beurteilung.Controls.Add(Me.txtWichtungSanftmut)
        Me.Panel_Beurteilung.Controls.Add(Me.txtWichtungSchwarm)
        Me.Panel_Beurteilung.Controls.Add(Me.txtWichtungVolksstaerke)
        Me.Panel_Beurteilung.Location = New System.Drawing.Point(240, 10)
        Me.Panel_Beurteilung.Name = "Panel_Beurteilung"
        Me.Panel_Beurteilung.Size = New System.Drawing.Size(96, 94)
        Me.Panel_Beurteilung.TabIndex = 29
        '
        'btnSaveWichtung
        '
        Me.btnSaveWichtung.Image = CType(resources.GetObject("btnSaveWichtung.Image"), System.Drawing.Image)
        Me.btnSaveWichtung.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveWichtung.Location = New System.Drawing.Point(62, 3)
        Me.btnSaveWichtung.Name = "btnSaveWichtung"
        Me.btnSaveWichtung.Size = New System.Drawing.Size(31, 31)
        Me.btnSaveWichtung.TabIndex = 213
        Me.btnSaveWichtung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveWichtung.UseVisualStyleBackColor = True
        '
        'txtWichtungSanftmut
        '
        Me.txtWichtungSanftmut.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungSanftmut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungSanftmut.Location = New System.Drawing.Point(3, 5)
        Me.txtWichtungSanftmut.Name = "txtWichtungSanftmut"
        Me.txtWichtungSanftmut.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungSanftmut.TabIndex = 23
        Me.txtWichtungSanftmut.Text = "0"
        Me.txtWichtungSanftmut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungSchwarm
        '
        Me.txtWichtungSchwarm.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungSchwarm.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungSchwarm.Location = New System.Drawing.Point(2, 33)
        Me.txtWichtungSchwarm.Name = "txtWichtungSchwarm"
        Me.txtWichtungSchwarm.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungSchwarm.TabIndex = 25
        Me.txtWichtungSchwarm.Text = "0"
        Me.txtWichtungSchwarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungVolksstaerke
        '
        Me.txtWichtungVolksstaerke.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungVolksstaerke.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungVolksstaerke.Location = New System.Drawing.Point(3, 62)
        Me.txtWichtungVolksstaerke.Name = "txtWichtungVolksstaerke"
        Me.txtWichtungVolksstaerke.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungVolksstaerke.TabIndex = 27
        Me.txtWichtungVolksstaerke.Text = "0"
        Me.txtWichtungVolksstaerke.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chksanftmut
        '
        Me.chksanftmut.AutoSize = True
        Me.chksanftmut.Location = New System.Drawing.Point(5, 21)
        Me.chksanftmut.Name = "chksanftmut"
        Me.chksanftmut.Size = New System.Drawing.Size(15, 14)
        Me.chksanftmut.TabIndex = 24
        Me.chksanftmut.UseVisualStyleBackColor = True
        '
        'lblSummeVolksstärke
        '
        Me.lblSummeVolksstärke.AutoSize = True
        Me.lblSummeVolksstärke.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeVolksstärke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeVolksstärke.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeVolksstärke.Location = New System.Drawing.Point(240, 72)
        Me.lblSummeVolksstärke.Name = "lblSummeVolksstärke"
        Me.lblSummeVolksstärke.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeVolksstärke.TabIndex = 22
        Me.lblSummeVolksstärke.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeVolksstärke, "Durchschnittswert")
        '
        'chkschwarm
        '
        Me.chkschwarm.AutoSize = True
        Me.chkschwarm.Location = New System.Drawing.Point(5, 49)
        Me.chkschwarm.Name = "chkschwarm"
        Me.chkschwarm.Size = New System.Drawing.Size(15, 14)
        Me.chkschwarm.TabIndex = 26
        Me.chkschwarm.UseVisualStyleBackColor = True
        '
        'txtVolksstärke
        '
        Me.txtVolksstärke.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolksstärke.Location = New System.Drawing.Point(200, 71)
        Me.txtVolksstärke.MaxLength = 4
        Me.txtVolksstärke.Name = "txtVolksstärke"
        Me.txtVolksstärke.Size = New System.Drawing.Size(40, 22)
        Me.txtVolksstärke.TabIndex = 2
        Me.txtVolksstärke.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVolksstärke
        '
        Me.lblVolksstärke.AutoSize = True
        Me.lblVolksstärke.BackColor = System.Drawing.SystemColors.Control
        Me.lblVolksstärke.ForeColor = System.Drawing.Color.Black
        Me.lblVolksstärke.Location = New System.Drawing.Point(28, 77)
        Me.lblVolksstärke.Name = "lblVolksstärke"
        Me.lblVolksstärke.Size = New System.Drawing.Size(85, 14)
        Me.lblVolksstärke.TabIndex = 20
        Me.lblVolksstärke.Text = "Volksstärke"
        '
        'lblSummeSchwarmneigung
        '
        Me.lblSummeSchwarmneigung.AutoSize = True
        Me.lblSummeSchwarmneigung.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeSchwarmneigung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeSchwarmneigung.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeSchwarmneigung.Location = New System.Drawing.Point(240, 43)
        Me.lblSummeSchwarmneigung.Name = "lblSummeSchwarmneigung"
        Me.lblSummeSchwarmneigung.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeSchwarmneigung.TabIndex = 19
        Me.lblSummeSchwarmneigung.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeSchwarmneigung, "Durchschnittswert")
        '
        'lblSummeSanftmut
        '
        Me.lblSummeSanftmut.AutoSize = True
        Me.lblSummeSanftmut.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeSanftmut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeSanftmut.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeSanftmut.Location = New System.Drawing.Point(240, 15)
        Me.lblSummeSanftmut.Name = "lblSummeSanftmut"
        Me.lblSummeSanftmut.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeSanftmut.TabIndex = 18
        Me.lblSummeSanftmut.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeSanftmut, "Durchschnittswert")
        '
        'txtSchwarmneigung
        '
        Me.txtSchwarmneigung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchwarmneigung.Location = New System.Drawing.Point(200, 43)
        Me.txtSchwarmneigung.MaxLength = 4
        Me.txtSchwarmneigung.Name = "txtSchwarmneigung"
        Me.txtSchwarmneigung.Size = New System.Drawing.Size(40, 22)
        Me.txtSchwarmneigung.TabIndex = 1
        Me.txtSchwarmneigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSanftmut
        '
        Me.lblSanftmut.AutoSize = True
        Me.lblSanftmut.BackColor = System.Drawing.SystemColors.Control
        Me.lblSanftmut.ForeColor = System.Drawing.Color.Black
        Me.lblSanftmut.Location = New System.Drawing.Point(28, 20)
        Me.lblSanftmut.Name = "lblSanftmut"
        Me.lblSanftmut.Size = New System.Drawing.Size(67, 14)
        Me.lblSanftmut.TabIndex = 3
        Me.lblSanftmut.Text = "Sanftmut"
        '
        'txtSanftmut
        '
        Me.txtSanftmut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSanftmut.Location = New System.Drawing.Point(200, 15)
        Me.txtSanftmut.MaxLength = 4
        Me.txtSanftmut.Name = "txtSanftmut"
        Me.txtSanftmut.Size = New System.Drawing.Size(40, 22)
        Me.txtSanftmut.TabIndex = 0
        Me.txtSanftmut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxVarroa
        '
        Me.BoxVarroa.Controls.Add(Me.txtVarroa)
        Me.BoxVarroa.Controls.Add(Me.lblSummeVarroa)
        Me.BoxVarroa.Controls.Add(Me.txtWichtungVarroa)
        Me.BoxVarroa.Controls.Add(Me.btnKrankheiten)
        Me.BoxVarroa.Controls.Add(Me.txtVarroaAnfangsbefall)
        Me.BoxVarroa.Controls.Add(Me.txtVarroaGramm)
        Me.BoxVarroa.Controls.Add(Me.txtVarroaTage)
        Me.BoxVarroa.Controls.Add(Me.lblVarroaAnfangsbefall)
        Me.BoxVarroa.Controls.Add(Me.lblVarroaGramm)
        Me.BoxVarroa.Controls.Add(Me.lblVarroaAnzahlTage)
        Me.BoxVarroa.Controls.Add(Me.txtVarroaAusräumrate)
        Me.BoxVarroa.Controls.Add(Me.txtVarroaBefall)
        Me.BoxVarroa.Controls.Add(Me.lblVarroabefall)
        Me.BoxVarroa.Controls.Add(Me.lblVarroaAusräumrate)
        Me.BoxVarroa.Location = New System.Drawing.Point(360, 200)
        Me.BoxVarroa.Name = "BoxVarroa"
        Me.BoxVarroa.Size = New System.Drawing.Size(333, 190)
        Me.BoxVarroa.TabIndex = 7
        Me.BoxVarroa.TabStop = False
        Me.BoxVarroa.Text = "Varroa"
        '
        'txtVarroa
        '
        Me.txtVarroa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroa.Location = New System.Drawing.Point(147, 0)
        Me.txtVarroa.MaxLength = 4
        Me.txtVarroa.Name = "txtVarroa"
        Me.txtVarroa.Size = New System.Drawing.Size(40, 22)
        Me.txtVarroa.TabIndex = 17
        Me.txtVarroa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSummeVarroa
        '
        Me.lblSummeVarroa.AutoSize = True
        Me.lblSummeVarroa.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeVarroa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeVarroa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeVarroa.Location = New System.Drawing.Point(193, 0)
        Me.lblSummeVarroa.Name = "lblSummeVarroa"
        Me.lblSummeVarroa.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeVarroa.TabIndex = 186
        Me.lblSummeVarroa.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeVarroa, "Durchschnittswert")
        '
        'txtWichtungVarroa
        '
        Me.txtWichtungVarroa.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungVarroa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungVarroa.Location = New System.Drawing.Point(290, 0)
        Me.txtWichtungVarroa.Name = "txtWichtungVarroa"
        Me.txtWichtungVarroa.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungVarroa.TabIndex = 184
        Me.txtWichtungVarroa.Text = "0"
        Me.txtWichtungVarroa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnKrankheiten
        '
        Me.btnKrankheiten.Image = CType(resources.GetObject("btnKrankheiten.Image"), System.Drawing.Image)
        Me.btnKrankheiten.Location = New System.Drawing.Point(300, 126)
        Me.btnKrankheiten.Name = "btnKrankheiten"
        Me.btnKrankheiten.Size = New System.Drawing.Size(28, 31)
        Me.btnKrankheiten.TabIndex = 183
        Me.btnKrankheiten.UseVisualStyleBackColor = True
        '
        'txtVarroaAnfangsbefall
        '
        Me.txtVarroaAnfangsbefall.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaAnfangsbefall.Location = New System.Drawing.Point(236, 21)
        Me.txtVarroaAnfangsbefall.MaxLength = 4
        Me.txtVarroaAnfangsbefall.Name = "txtVarroaAnfangsbefall"
        Me.txtVarroaAnfangsbefall.Size = New System.Drawing.Size(59, 22)
        Me.txtVarroaAnfangsbefall.TabIndex = 0
        Me.txtVarroaAnfangsbefall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVarroaGramm
        '
        Me.txtVarroaGramm.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaGramm.Location = New System.Drawing.Point(236, 105)
        Me.txtVarroaGramm.MaxLength = 4
        Me.txtVarroaGramm.Name = "txtVarroaGramm"
        Me.txtVarroaGramm.Size = New System.Drawing.Size(59, 22)
        Me.txtVarroaGramm.TabIndex = 3
        Me.txtVarroaGramm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVarroaTage
        '
        Me.txtVarroaTage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaTage.Location = New System.Drawing.Point(236, 49)
        Me.txtVarroaTage.MaxLength = 2
        Me.txtVarroaTage.Name = "txtVarroaTage"
        Me.txtVarroaTage.Size = New System.Drawing.Size(59, 22)
        Me.txtVarroaTage.TabIndex = 1
        Me.txtVarroaTage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVarroaAnfangsbefall
        '
        Me.lblVarroaAnfangsbefall.AutoSize = True
        Me.lblVarroaAnfangsbefall.BackColor = System.Drawing.SystemColors.Control
        Me.lblVarroaAnfangsbefall.ForeColor = System.Drawing.Color.Black
        Me.lblVarroaAnfangsbefall.Location = New System.Drawing.Point(10, 31)
        Me.lblVarroaAnfangsbefall.Name = "lblVarroaAnfangsbefall"
        Me.lblVarroaAnfangsbefall.Size = New System.Drawing.Size(97, 14)
        Me.lblVarroaAnfangsbefall.TabIndex = 30
        Me.lblVarroaAnfangsbefall.Text = "Anfangsbefall"
        '
        'lblVarroaGramm
        '
        Me.lblVarroaGramm.AutoSize = True
        Me.lblVarroaGramm.BackColor = System.Drawing.SystemColors.Control
        Me.lblVarroaGramm.ForeColor = System.Drawing.Color.Black
        Me.lblVarroaGramm.Location = New System.Drawing.Point(10, 115)
        Me.lblVarroaGramm.Name = "lblVarroaGramm"
        Me.lblVarroaGramm.Size = New System.Drawing.Size(171, 14)
        Me.lblVarroaGramm.TabIndex = 29
        Me.lblVarroaGramm.Text = "Gramm nach Behandlung"
        '
        'lblVarroaAnzahlTage
        '
        Me.lblVarroaAnzahlTage.AutoSize = True
        Me.lblVarroaAnzahlTage.BackColor = System.Drawing.SystemColors.Control
        Me.lblVarroaAnzahlTage.ForeColor = System.Drawing.Color.Black
        Me.lblVarroaAnzahlTage.Location = New System.Drawing.Point(10, 59)
        Me.lblVarroaAnzahlTage.Name = "lblVarroaAnzahlTage"
        Me.lblVarroaAnzahlTage.Size = New System.Drawing.Size(83, 14)
        Me.lblVarroaAnzahlTage.TabIndex = 28
        Me.lblVarroaAnzahlTage.Text = "AnzahlTage"
        '
        'txtVarroaAusräumrate
        '
        Me.txtVarroaAusräumrate.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaAusräumrate.Location = New System.Drawing.Point(236, 133)
        Me.txtVarroaAusräumrate.MaxLength = 3
        Me.txtVarroaAusräumrate.Name = "txtVarroaAusräumrate"
        Me.txtVarroaAusräumrate.Size = New System.Drawing.Size(59, 22)
        Me.txtVarroaAusräumrate.TabIndex = 4
        Me.txtVarroaAusräumrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVarroaBefall
        '
        Me.txtVarroaBefall.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaBefall.Location = New System.Drawing.Point(236, 77)
        Me.txtVarroaBefall.MaxLength = 4
        Me.txtVarroaBefall.Name = "txtVarroaBefall"
        Me.txtVarroaBefall.Size = New System.Drawing.Size(59, 22)
        Me.txtVarroaBefall.TabIndex = 2
        Me.txtVarroaBefall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkvarroa
        '
        Me.chkvarroa.AutoSize = True
        Me.chkvarroa.BackColor = System.Drawing.SystemColors.Control
        Me.chkvarroa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkvarroa.Location = New System.Drawing.Point(355, 203)
        Me.chkvarroa.Name = "chkvarroa"
        Me.chkvarroa.Size = New System.Drawing.Size(15, 14)
        Me.chkvarroa.TabIndex = 185
        Me.chkvarroa.UseVisualStyleBackColor = False
        '
        'txtHonigernte
        '
        Me.txtHonigernte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigernte.Location = New System.Drawing.Point(103, 0)
        Me.txtHonigernte.MaxLength = 4
        Me.txtHonigernte.Name = "txtHonigernte"
        Me.txtHonigernte.Size = New System.Drawing.Size(40, 22)
        Me.txtHonigernte.TabIndex = 18
        Me.txtHonigernte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxHonig
        '
        Me.BoxHonig.Controls.Add(Me.txtHonigernte)
        Me.BoxHonig.Controls.Add(Me.lblSummeHonigernte)
        Me.BoxHonig.Controls.Add(Me.txtWichtungHonig)
        Me.BoxHonig.Controls.Add(Me.Label4)
        Me.BoxHonig.Controls.Add(Me.Label3)
        Me.BoxHonig.Controls.Add(Me.Label2)
        Me.BoxHonig.Controls.Add(Me.Label1)
        Me.BoxHonig.Controls.Add(Me.lblKg7)
        Me.BoxHonig.Controls.Add(Me.txtHonigGesamteErnte)
        Me.BoxHonig.Controls.Add(Me.txtHonigGesamt)
        Me.BoxHonig.Controls.Add(Me.txtHonigGesamt1)
        Me.BoxHonig.Controls.Add(Me.lblSummeHonig)
        Me.BoxHonig.Controls.Add(Me.lblJetzt)
        Me.BoxHonig.Controls.Add(Me.lblJetzt1)
        Me.BoxHonig.Controls.Add(Me.lblJetzt2)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSommerSumme)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragFrühSumme)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSpätSumme)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSommer)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragFrüh)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSpät)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSommer1)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragFrüh1)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSpät1)
        Me.BoxHonig.Controls.Add(Me.btnHonig)
        Me.BoxHonig.Controls.Add(Me.lblKg3)
        Me.BoxHonig.Controls.Add(Me.lblKg2)
        Me.BoxHonig.Controls.Add(Me.lblKg1)
        Me.BoxHonig.Controls.Add(Me.txtHonigGesamt2)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSommer2)
        Me.BoxHonig.Controls.Add(Me.lblErnteSpät)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragFrüh2)
        Me.BoxHonig.Controls.Add(Me.txtHonigErtragSpät2)
        Me.BoxHonig.Controls.Add(Me.lblErnteSommer)
        Me.BoxHonig.Controls.Add(Me.lblErnteFrüh)
        Me.BoxHonig.Controls.Add(Me.lblErnteGesamt)
        Me.BoxHonig.Location = New System.Drawing.Point(360, 530)
        Me.BoxHonig.Name = "BoxHonig"
        Me.BoxHonig.Size = New System.Drawing.Size(640, 165)
        Me.BoxHonig.TabIndex = 5
        Me.BoxHonig.TabStop = False
        Me.BoxHonig.Text = "Honig"
        '
        'lblSummeHonigernte
        '
        Me.lblSummeHonigernte.AutoSize = True
        Me.lblSummeHonigernte.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeHonigernte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeHonigernte.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeHonigernte.Location = New System.Drawing.Point(155, 0)
        Me.lblSummeHonigernte.Name = "lblSummeHonigernte"
        Me.lblSummeHonigernte.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeHonigernte.TabIndex = 207
        Me.lblSummeHonigernte.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeHonigernte, "Durchschnittswert")
        '
        'txtWichtungHonig
        '
        Me.txtWichtungHonig.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungHonig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungHonig.Location = New System.Drawing.Point(290, 0)
        Me.txtWichtungHonig.Name = "txtWichtungHonig"
        Me.txtWichtungHonig.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungHonig.TabIndex = 205
        Me.txtWichtungHonig.Text = "0"
        Me.txtWichtungHonig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(484, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 14)
        Me.Label4.TabIndex = 204
        Me.Label4.Text = "="
        Me.ToolTip1.SetToolTip(Me.Label4, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(484, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 14)
        Me.Label3.TabIndex = 203
        Me.Label3.Text = "="
        Me.ToolTip1.SetToolTip(Me.Label3, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(484, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 14)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "="
        Me.ToolTip1.SetToolTip(Me.Label2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(484, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 14)
        Me.Label1.TabIndex = 201
        Me.Label1.Text = "="
        Me.ToolTip1.SetToolTip(Me.Label1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblKg7
        '
        Me.lblKg7.AutoSize = True
        Me.lblKg7.Location = New System.Drawing.Point(612, 122)
        Me.lblKg7.Name = "lblKg7"
        Me.lblKg7.Size = New System.Drawing.Size(24, 14)
        Me.lblKg7.TabIndex = 200
        Me.lblKg7.Text = "Kg"
        Me.lblKg7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHonigGesamteErnte
        '
        Me.txtHonigGesamteErnte.Enabled = False
        Me.txtHonigGesamteErnte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigGesamteErnte.Location = New System.Drawing.Point(521, 122)
        Me.txtHonigGesamteErnte.Name = "txtHonigGesamteErnte"
        Me.txtHonigGesamteErnte.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigGesamteErnte.TabIndex = 199
        Me.txtHonigGesamteErnte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigGesamteErnte, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigGesamt
        '
        Me.txtHonigGesamt.Enabled = False
        Me.txtHonigGesamt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigGesamt.Location = New System.Drawing.Point(388, 122)
        Me.txtHonigGesamt.Name = "txtHonigGesamt"
        Me.txtHonigGesamt.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigGesamt.TabIndex = 198
        Me.txtHonigGesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigGesamt, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigGesamt1
        '
        Me.txtHonigGesamt1.Enabled = False
        Me.txtHonigGesamt1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigGesamt1.Location = New System.Drawing.Point(301, 122)
        Me.txtHonigGesamt1.Name = "txtHonigGesamt1"
        Me.txtHonigGesamt1.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigGesamt1.TabIndex = 197
        Me.txtHonigGesamt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigGesamt1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblSummeHonig
        '
        Me.lblSummeHonig.AutoSize = True
        Me.lblSummeHonig.BackColor = System.Drawing.SystemColors.Control
        Me.lblSummeHonig.ForeColor = System.Drawing.Color.Black
        Me.lblSummeHonig.Location = New System.Drawing.Point(528, 12)
        Me.lblSummeHonig.Name = "lblSummeHonig"
        Me.lblSummeHonig.Size = New System.Drawing.Size(56, 14)
        Me.lblSummeHonig.TabIndex = 196
        Me.lblSummeHonig.Text = "Summe"
        Me.ToolTip1.SetToolTip(Me.lblSummeHonig, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblJetzt
        '
        Me.lblJetzt.AutoSize = True
        Me.lblJetzt.BackColor = System.Drawing.SystemColors.Control
        Me.lblJetzt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJetzt.ForeColor = System.Drawing.Color.Black
        Me.lblJetzt.Location = New System.Drawing.Point(396, 22)
        Me.lblJetzt.Name = "lblJetzt"
        Me.lblJetzt.Size = New System.Drawing.Size(39, 13)
        Me.lblJetzt.TabIndex = 195
        Me.lblJetzt.Text = "2014"
        Me.ToolTip1.SetToolTip(Me.lblJetzt, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblJetzt1
        '
        Me.lblJetzt1.AutoSize = True
        Me.lblJetzt1.BackColor = System.Drawing.SystemColors.Control
        Me.lblJetzt1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJetzt1.ForeColor = System.Drawing.Color.Black
        Me.lblJetzt1.Location = New System.Drawing.Point(312, 22)
        Me.lblJetzt1.Name = "lblJetzt1"
        Me.lblJetzt1.Size = New System.Drawing.Size(39, 13)
        Me.lblJetzt1.TabIndex = 194
        Me.lblJetzt1.Text = "2013"
        Me.ToolTip1.SetToolTip(Me.lblJetzt1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblJetzt2
        '
        Me.lblJetzt2.AutoSize = True
        Me.lblJetzt2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJetzt2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJetzt2.ForeColor = System.Drawing.Color.Black
        Me.lblJetzt2.Location = New System.Drawing.Point(228, 22)
        Me.lblJetzt2.Name = "lblJetzt2"
        Me.lblJetzt2.Size = New System.Drawing.Size(39, 13)
        Me.lblJetzt2.TabIndex = 193
        Me.lblJetzt2.Text = "2012"
        Me.ToolTip1.SetToolTip(Me.lblJetzt2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSommerSumme
        '
        Me.txtHonigErtragSommerSumme.Enabled = False
        Me.txtHonigErtragSommerSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSommerSumme.Location = New System.Drawing.Point(520, 66)
        Me.txtHonigErtragSommerSumme.Name = "txtHonigErtragSommerSumme"
        Me.txtHonigErtragSommerSumme.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSommerSumme.TabIndex = 191
        Me.txtHonigErtragSommerSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSommerSumme, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragFrühSumme
        '
        Me.txtHonigErtragFrühSumme.Enabled = False
        Me.txtHonigErtragFrühSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragFrühSumme.Location = New System.Drawing.Point(520, 38)
        Me.txtHonigErtragFrühSumme.Name = "txtHonigErtragFrühSumme"
        Me.txtHonigErtragFrühSumme.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragFrühSumme.TabIndex = 190
        Me.txtHonigErtragFrühSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragFrühSumme, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSpätSumme
        '
        Me.txtHonigErtragSpätSumme.Enabled = False
        Me.txtHonigErtragSpätSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSpätSumme.Location = New System.Drawing.Point(520, 94)
        Me.txtHonigErtragSpätSumme.Name = "txtHonigErtragSpätSumme"
        Me.txtHonigErtragSpätSumme.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSpätSumme.TabIndex = 192
        Me.txtHonigErtragSpätSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSpätSumme, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSommer
        '
        Me.txtHonigErtragSommer.Enabled = False
        Me.txtHonigErtragSommer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSommer.Location = New System.Drawing.Point(388, 66)
        Me.txtHonigErtragSommer.Name = "txtHonigErtragSommer"
        Me.txtHonigErtragSommer.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSommer.TabIndex = 188
        Me.txtHonigErtragSommer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSommer, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragFrüh
        '
        Me.txtHonigErtragFrüh.Enabled = False
        Me.txtHonigErtragFrüh.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragFrüh.Location = New System.Drawing.Point(388, 38)
        Me.txtHonigErtragFrüh.Name = "txtHonigErtragFrüh"
        Me.txtHonigErtragFrüh.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragFrüh.TabIndex = 187
        Me.txtHonigErtragFrüh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragFrüh, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSpät
        '
        Me.txtHonigErtragSpät.Enabled = False
        Me.txtHonigErtragSpät.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSpät.Location = New System.Drawing.Point(388, 94)
        Me.txtHonigErtragSpät.Name = "txtHonigErtragSpät"
        Me.txtHonigErtragSpät.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSpät.TabIndex = 189
        Me.txtHonigErtragSpät.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSpät, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSommer1
        '
        Me.txtHonigErtragSommer1.Enabled = False
        Me.txtHonigErtragSommer1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSommer1.Location = New System.Drawing.Point(301, 66)
        Me.txtHonigErtragSommer1.Name = "txtHonigErtragSommer1"
        Me.txtHonigErtragSommer1.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSommer1.TabIndex = 185
        Me.txtHonigErtragSommer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSommer1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragFrüh1
        '
        Me.txtHonigErtragFrüh1.Enabled = False
        Me.txtHonigErtragFrüh1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragFrüh1.Location = New System.Drawing.Point(301, 38)
        Me.txtHonigErtragFrüh1.Name = "txtHonigErtragFrüh1"
        Me.txtHonigErtragFrüh1.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragFrüh1.TabIndex = 184
        Me.txtHonigErtragFrüh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragFrüh1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSpät1
        '
        Me.txtHonigErtragSpät1.Enabled = False
        Me.txtHonigErtragSpät1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSpät1.Location = New System.Drawing.Point(301, 94)
        Me.txtHonigErtragSpät1.Name = "txtHonigErtragSpät1"
        Me.txtHonigErtragSpät1.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSpät1.TabIndex = 186
        Me.txtHonigErtragSpät1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSpät1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'btnHonig
        '
        Me.btnHonig.Image = CType(resources.GetObject("btnHonig.Image"), System.Drawing.Image)
        Me.btnHonig.Location = New System.Drawing.Point(608, 7)
        Me.btnHonig.Name = "btnHonig"
        Me.btnHonig.Size = New System.Drawing.Size(28, 31)
        Me.btnHonig.TabIndex = 183
        Me.btnHonig.UseVisualStyleBackColor = True
        '
        'lblKg3
        '
        Me.lblKg3.AutoSize = True
        Me.lblKg3.Location = New System.Drawing.Point(612, 94)
        Me.lblKg3.Name = "lblKg3"
        Me.lblKg3.Size = New System.Drawing.Size(24, 14)
        Me.lblKg3.TabIndex = 22
        Me.lblKg3.Text = "Kg"
        Me.lblKg3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg2
        '
        Me.lblKg2.AutoSize = True
        Me.lblKg2.Location = New System.Drawing.Point(612, 70)
        Me.lblKg2.Name = "lblKg2"
        Me.lblKg2.Size = New System.Drawing.Size(24, 14)
        Me.lblKg2.TabIndex = 21
        Me.lblKg2.Text = "Kg"
        Me.lblKg2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg1
        '
        Me.lblKg1.AutoSize = True
        Me.lblKg1.Location = New System.Drawing.Point(612, 46)
        Me.lblKg1.Name = "lblKg1"
        Me.lblKg1.Size = New System.Drawing.Size(24, 14)
        Me.lblKg1.TabIndex = 20
        Me.lblKg1.Text = "Kg"
        Me.lblKg1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHonigGesamt2
        '
        Me.txtHonigGesamt2.Enabled = False
        Me.txtHonigGesamt2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigGesamt2.Location = New System.Drawing.Point(214, 122)
        Me.txtHonigGesamt2.Name = "txtHonigGesamt2"
        Me.txtHonigGesamt2.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigGesamt2.TabIndex = 3
        Me.txtHonigGesamt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigGesamt2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSommer2
        '
        Me.txtHonigErtragSommer2.Enabled = False
        Me.txtHonigErtragSommer2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSommer2.Location = New System.Drawing.Point(214, 66)
        Me.txtHonigErtragSommer2.Name = "txtHonigErtragSommer2"
        Me.txtHonigErtragSommer2.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSommer2.TabIndex = 1
        Me.txtHonigErtragSommer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSommer2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblErnteSpät
        '
        Me.lblErnteSpät.AutoSize = True
        Me.lblErnteSpät.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteSpät.ForeColor = System.Drawing.Color.Black
        Me.lblErnteSpät.Location = New System.Drawing.Point(10, 97)
        Me.lblErnteSpät.Name = "lblErnteSpät"
        Me.lblErnteSpät.Size = New System.Drawing.Size(133, 14)
        Me.lblErnteSpät.TabIndex = 19
        Me.lblErnteSpät.Text = "Ernte-Spät ab 16.8"
        Me.ToolTip1.SetToolTip(Me.lblErnteSpät, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragFrüh2
        '
        Me.txtHonigErtragFrüh2.Enabled = False
        Me.txtHonigErtragFrüh2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragFrüh2.Location = New System.Drawing.Point(214, 38)
        Me.txtHonigErtragFrüh2.Name = "txtHonigErtragFrüh2"
        Me.txtHonigErtragFrüh2.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragFrüh2.TabIndex = 0
        Me.txtHonigErtragFrüh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragFrüh2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtHonigErtragSpät2
        '
        Me.txtHonigErtragSpät2.Enabled = False
        Me.txtHonigErtragSpät2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSpät2.Location = New System.Drawing.Point(214, 94)
        Me.txtHonigErtragSpät2.Name = "txtHonigErtragSpät2"
        Me.txtHonigErtragSpät2.Size = New System.Drawing.Size(81, 22)
        Me.txtHonigErtragSpät2.TabIndex = 2
        Me.txtHonigErtragSpät2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtHonigErtragSpät2, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblErnteSommer
        '
        Me.lblErnteSommer.AutoSize = True
        Me.lblErnteSommer.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteSommer.ForeColor = System.Drawing.Color.Black
        Me.lblErnteSommer.Location = New System.Drawing.Point(10, 70)
        Me.lblErnteSommer.Name = "lblErnteSommer"
        Me.lblErnteSommer.Size = New System.Drawing.Size(175, 14)
        Me.lblErnteSommer.TabIndex = 18
        Me.lblErnteSommer.Text = "Ernte-Sommer 15.6-15.8"
        Me.ToolTip1.SetToolTip(Me.lblErnteSommer, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblErnteFrüh
        '
        Me.lblErnteFrüh.AutoSize = True
        Me.lblErnteFrüh.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteFrüh.ForeColor = System.Drawing.Color.Black
        Me.lblErnteFrüh.Location = New System.Drawing.Point(10, 41)
        Me.lblErnteFrüh.Name = "lblErnteFrüh"
        Me.lblErnteFrüh.Size = New System.Drawing.Size(119, 14)
        Me.lblErnteFrüh.TabIndex = 17
        Me.lblErnteFrüh.Text = "Ernte-Früh -15.6"
        Me.ToolTip1.SetToolTip(Me.lblErnteFrüh, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'chkHonig
        '
        Me.chkHonig.AutoSize = True
        Me.chkHonig.Location = New System.Drawing.Point(355, 531)
        Me.chkHonig.Name = "chkHonig"
        Me.chkHonig.Size = New System.Drawing.Size(15, 14)
        Me.chkHonig.TabIndex = 206
        Me.chkHonig.UseVisualStyleBackColor = True
        '
        'lblFutter
        '
        Me.lblFutter.AutoSize = True
        Me.lblFutter.BackColor = System.Drawing.SystemColors.Control
        Me.lblFutter.ForeColor = System.Drawing.Color.Black
        Me.lblFutter.Location = New System.Drawing.Point(9, 104)
        Me.lblFutter.Name = "lblFutter"
        Me.lblFutter.Size = New System.Drawing.Size(95, 14)
        Me.lblFutter.TabIndex = 6
        Me.lblFutter.Text = "Futter-Vorrat"
        Me.ToolTip1.SetToolTip(Me.lblFutter, "Futter im Bienenstock(Brutwaben)")
        '
        'BoxFutter
        '
        Me.BoxFutter.Controls.Add(Me.lblSummeFutter)
        Me.BoxFutter.Controls.Add(Me.lblJetztF)
        Me.BoxFutter.Controls.Add(Me.lblJetzt1F)
        Me.BoxFutter.Controls.Add(Me.lblJetzt2F)
        Me.BoxFutter.Controls.Add(Me.txtFutterFestSumme)
        Me.BoxFutter.Controls.Add(Me.txtFutterflüssigSumme)
        Me.BoxFutter.Controls.Add(Me.txtFutterFest)
        Me.BoxFutter.Controls.Add(Me.txtFutterflüssig)
        Me.BoxFutter.Controls.Add(Me.txtFutterFest1)
        Me.BoxFutter.Controls.Add(Me.txtFutterflüssig1)
        Me.BoxFutter.Controls.Add(Me.lblKg5)
        Me.BoxFutter.Controls.Add(Me.lblKg4)
        Me.BoxFutter.Controls.Add(Me.btnFutter)
        Me.BoxFutter.Controls.Add(Me.lblFutterFest)
        Me.BoxFutter.Controls.Add(Me.lblFutterFlüssig)
        Me.BoxFutter.Controls.Add(Me.txtFutterFest2)
        Me.BoxFutter.Controls.Add(Me.txtFutterflüssig2)
        Me.BoxFutter.Controls.Add(Me.txtFutterVorrat2)
        Me.BoxFutter.Controls.Add(Me.lblFutter)
        Me.BoxFutter.Location = New System.Drawing.Point(360, 395)
        Me.BoxFutter.Name = "BoxFutter"
        Me.BoxFutter.Size = New System.Drawing.Size(640, 130)
        Me.BoxFutter.TabIndex = 6
        Me.BoxFutter.TabStop = False
        Me.BoxFutter.Text = "Futter"
        '
        'lblSummeFutter
        '
        Me.lblSummeFutter.AutoSize = True
        Me.lblSummeFutter.BackColor = System.Drawing.SystemColors.Control
        Me.lblSummeFutter.ForeColor = System.Drawing.Color.Black
        Me.lblSummeFutter.Location = New System.Drawing.Point(518, 12)
        Me.lblSummeFutter.Name = "lblSummeFutter"
        Me.lblSummeFutter.Size = New System.Drawing.Size(56, 14)
        Me.lblSummeFutter.TabIndex = 200
        Me.lblSummeFutter.Text = "Summe"
        Me.ToolTip1.SetToolTip(Me.lblSummeFutter, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblJetztF
        '
        Me.lblJetztF.AutoSize = True
        Me.lblJetztF.BackColor = System.Drawing.SystemColors.Control
        Me.lblJetztF.ForeColor = System.Drawing.Color.Black
        Me.lblJetztF.Location = New System.Drawing.Point(390, 12)
        Me.lblJetztF.Name = "lblJetztF"
        Me.lblJetztF.Size = New System.Drawing.Size(43, 14)
        Me.lblJetztF.TabIndex = 199
        Me.lblJetztF.Text = "2014"
        Me.ToolTip1.SetToolTip(Me.lblJetztF, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblJetzt1F
        '
        Me.lblJetzt1F.AutoSize = True
        Me.lblJetzt1F.BackColor = System.Drawing.SystemColors.Control
        Me.lblJetzt1F.ForeColor = System.Drawing.Color.Black
        Me.lblJetzt1F.Location = New System.Drawing.Point(306, 12)
        Me.lblJetzt1F.Name = "lblJetzt1F"
        Me.lblJetzt1F.Size = New System.Drawing.Size(43, 14)
        Me.lblJetzt1F.TabIndex = 198
        Me.lblJetzt1F.Text = "2013"
        Me.ToolTip1.SetToolTip(Me.lblJetzt1F, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblJetzt2F
        '
        Me.lblJetzt2F.AutoSize = True
        Me.lblJetzt2F.BackColor = System.Drawing.SystemColors.Control
        Me.lblJetzt2F.ForeColor = System.Drawing.Color.Black
        Me.lblJetzt2F.Location = New System.Drawing.Point(222, 12)
        Me.lblJetzt2F.Name = "lblJetzt2F"
        Me.lblJetzt2F.Size = New System.Drawing.Size(43, 14)
        Me.lblJetzt2F.TabIndex = 197
        Me.lblJetzt2F.Text = "2012"
        Me.ToolTip1.SetToolTip(Me.lblJetzt2F, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterFestSumme
        '
        Me.txtFutterFestSumme.Enabled = False
        Me.txtFutterFestSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterFestSumme.Location = New System.Drawing.Point(521, 68)
        Me.txtFutterFestSumme.Name = "txtFutterFestSumme"
        Me.txtFutterFestSumme.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterFestSumme.TabIndex = 194
        Me.txtFutterFestSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterFestSumme, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterflüssigSumme
        '
        Me.txtFutterflüssigSumme.Enabled = False
        Me.txtFutterflüssigSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterflüssigSumme.Location = New System.Drawing.Point(521, 40)
        Me.txtFutterflüssigSumme.Name = "txtFutterflüssigSumme"
        Me.txtFutterflüssigSumme.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterflüssigSumme.TabIndex = 193
        Me.txtFutterflüssigSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterflüssigSumme, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterFest
        '
        Me.txtFutterFest.Enabled = False
        Me.txtFutterFest.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterFest.Location = New System.Drawing.Point(388, 68)
        Me.txtFutterFest.Name = "txtFutterFest"
        Me.txtFutterFest.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterFest.TabIndex = 191
        Me.txtFutterFest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterFest, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterflüssig
        '
        Me.txtFutterflüssig.Enabled = False
        Me.txtFutterflüssig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterflüssig.Location = New System.Drawing.Point(388, 40)
        Me.txtFutterflüssig.Name = "txtFutterflüssig"
        Me.txtFutterflüssig.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterflüssig.TabIndex = 190
        Me.txtFutterflüssig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterflüssig, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterFest1
        '
        Me.txtFutterFest1.Enabled = False
        Me.txtFutterFest1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterFest1.Location = New System.Drawing.Point(301, 68)
        Me.txtFutterFest1.Name = "txtFutterFest1"
        Me.txtFutterFest1.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterFest1.TabIndex = 188
        Me.txtFutterFest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterFest1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'txtFutterflüssig1
        '
        Me.txtFutterflüssig1.Enabled = False
        Me.txtFutterflüssig1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterflüssig1.Location = New System.Drawing.Point(301, 40)
        Me.txtFutterflüssig1.Name = "txtFutterflüssig1"
        Me.txtFutterflüssig1.Size = New System.Drawing.Size(58, 22)
        Me.txtFutterflüssig1.TabIndex = 187
        Me.txtFutterflüssig1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFutterflüssig1, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblKg5
        '
        Me.lblKg5.AutoSize = True
        Me.lblKg5.Location = New System.Drawing.Point(612, 76)
        Me.lblKg5.Name = "lblKg5"
        Me.lblKg5.Size = New System.Drawing.Size(24, 14)
        Me.lblKg5.TabIndex = 185
        Me.lblKg5.Text = "Kg"
        Me.lblKg5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg4
        '
        Me.lblKg4.AutoSize = True
        Me.lblKg4.Location = New System.Drawing.Point(612, 48)
        Me.lblKg4.Name = "lblKg4"
        Me.lblKg4.Size = New System.Drawing.Size(24, 14)
        Me.lblKg4.TabIndex = 184
        Me.lblKg4.Text = "Kg"
        Me.lblKg4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnFutter
        '
        Me.btnFutter.Image = CType(resources.GetObject("btnFutter.Image"), System.Drawing.Image)
        Me.btnFutter.Location = New System.Drawing.Point(608, 7)
        Me.btnFutter.Name = "btnFutter"
        Me.btnFutter.Size = New System.Drawing.Size(28, 31)
        Me.btnFutter.TabIndex = 183
        Me.btnFutter.UseVisualStyleBackColor = True
        '
        'lblFutterFest
        '
        Me.lblFutterFest.AutoSize = True
        Me.lblFutterFest.Location = New System.Drawing.Point(10, 76)
        Me.lblFutterFest.Name = "lblFutterFest"
        Me.lblFutterFest.Size = New System.Drawing.Size(35, 14)
        Me.lblFutterFest.TabIndex = 8
        Me.lblFutterFest.Text = "Teig"
        Me.ToolTip1.SetToolTip(Me.lblFutterFest, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'lblFutterFlüssig
        '
        Me.lblFutterFlüssig.AutoSize = True
        Me.lblFutterFlüssig.Location = New System.Drawing.Point(10, 48)
        Me.lblFutterFlüssig.Name = "lblFutterFlüssig"
        Me.lblFutterFlüssig.Size = New System.Drawing.Size(53, 14)
        Me.lblFutterFlüssig.TabIndex = 7
        Me.lblFutterFlüssig.Text = "Flüssig"
        Me.ToolTip1.SetToolTip(Me.lblFutterFlüssig, "Errechnete Werte aus Eintrag in der Stockkarte !")
        '
        'BoxSonstiges
        '
        Me.BoxSonstiges.Controls.Add(Me.chkWachs)
        Me.BoxSonstiges.Controls.Add(Me.chkVitalitätBienen)
        Me.BoxSonstiges.Controls.Add(Me.Panel_Sonstiges)
        Me.BoxSonstiges.Controls.Add(Me.lblSummeWachs)
        Me.BoxSonstiges.Controls.Add(Me.chkPropolis)
        Me.BoxSonstiges.Controls.Add(Me.chkvitalitaetbrut)
        Me.BoxSonstiges.Controls.Add(Me.lblSummePropolis)
        Me.BoxSonstiges.Controls.Add(Me.lblSummePolleneintrag)
        Me.BoxSonstiges.Controls.Add(Me.chkPolleneintrag)
        Me.BoxSonstiges.Controls.Add(Me.chkWinter)
        Me.BoxSonstiges.Controls.Add(Me.lblSummeFruchtbarkeit)
        Me.BoxSonstiges.Controls.Add(Me.lblSummeFrühjahrsentwicklung)
        Me.BoxSonstiges.Controls.Add(Me.chkFruchtbarkeit)
        Me.BoxSonstiges.Controls.Add(Me.chkFruehjahr)
        Me.BoxSonstiges.Controls.Add(Me.lblSummeWinterfestigkeit)
        Me.BoxSonstiges.Controls.Add(Me.lblSummeVitalitätBrut)
        Me.BoxSonstiges.Controls.Add(Me.lblSummeVitalitätBienen)
        Me.BoxSonstiges.Controls.Add(Me.txtWachsertrag)
        Me.BoxSonstiges.Controls.Add(Me.txtPolleneintrag)
        Me.BoxSonstiges.Controls.Add(Me.txtPropolis)
        Me.BoxSonstiges.Controls.Add(Me.txtFruchtbarkeit)
        Me.BoxSonstiges.Controls.Add(Me.txtFrühjahrsentwicklung)
        Me.BoxSonstiges.Controls.Add(Me.txtVitalitätBrut)
        Me.BoxSonstiges.Controls.Add(Me.txtVitalitätBienen)
        Me.BoxSonstiges.Controls.Add(Me.txtWinterfestigkeit)
        Me.BoxSonstiges.Controls.Add(Me.lblWachs)
        Me.BoxSonstiges.Controls.Add(Me.lblPropolis)
        Me.BoxSonstiges.Controls.Add(Me.lblPolleneintrag)
        Me.BoxSonstiges.Controls.Add(Me.lblFruchtbarkeit)
        Me.BoxSonstiges.Controls.Add(Me.lblFrühjahrsentwicklung)
        Me.BoxSonstiges.Controls.Add(Me.lblWinterfestigkeit)
        Me.BoxSonstiges.Controls.Add(Me.lblVitalitätBrut)
        Me.BoxSonstiges.Controls.Add(Me.lblVitalitätBienen)
        Me.BoxSonstiges.Location = New System.Drawing.Point(10, 425)
        Me.BoxSonstiges.Name = "BoxSonstiges"
        Me.BoxSonstiges.Size = New System.Drawing.Size(342, 270)
        Me.BoxSonstiges.TabIndex = 4
        Me.BoxSonstiges.TabStop = False
        Me.BoxSonstiges.Text = "Sonstiges"
        '
        'chkWachs
        '
        Me.chkWachs.AutoSize = True
        Me.chkWachs.Location = New System.Drawing.Point(5, 220)
        Me.chkWachs.Name = "chkWachs"
        Me.chkWachs.Size = New System.Drawing.Size(15, 14)
        Me.chkWachs.TabIndex = 46
        Me.chkWachs.UseVisualStyleBackColor = True
        '
        'chkVitalitätBienen
        '
        Me.chkVitalitätBienen.AutoSize = True
        Me.chkVitalitätBienen.Location = New System.Drawing.Point(5, 25)
        Me.chkVitalitätBienen.Name = "chkVitalitätBienen"
        Me.chkVitalitätBienen.Size = New System.Drawing.Size(15, 14)
        Me.chkVitalitätBienen.TabIndex = 32
        Me.chkVitalitätBienen.UseVisualStyleBackColor = True
        '
        'Panel_Sonstiges
        '
        Me.Panel_Sonstiges.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungVitalBienen)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungVitalBrut)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungWachs)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungWinter)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungPropolis)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungFruehjahr)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungPollen)
        Me.Panel_Sonstiges.Controls.Add(Me.txtWichtungFruchtbarkeit)
        Me.Panel_Sonstiges.Location = New System.Drawing.Point(240, 10)
        Me.Panel_Sonstiges.Name = "Panel_Sonstiges"
        Me.Panel_Sonstiges.Size = New System.Drawing.Size(96, 231)
        Me.Panel_Sonstiges.TabIndex = 214
        '
        'txtWichtungVitalBienen
        '
        Me.txtWichtungVitalBienen.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungVitalBienen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungVitalBienen.Location = New System.Drawing.Point(3, 5)
        Me.txtWichtungVitalBienen.Name = "txtWichtungVitalBienen"
        Me.txtWichtungVitalBienen.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungVitalBienen.TabIndex = 31
        Me.txtWichtungVitalBienen.Text = "0"
        Me.txtWichtungVitalBienen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungVitalBrut
        '
        Me.txtWichtungVitalBrut.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungVitalBrut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungVitalBrut.Location = New System.Drawing.Point(3, 31)
        Me.txtWichtungVitalBrut.Name = "txtWichtungVitalBrut"
        Me.txtWichtungVitalBrut.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungVitalBrut.TabIndex = 33
        Me.txtWichtungVitalBrut.Text = "0"
        Me.txtWichtungVitalBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungWachs
        '
        Me.txtWichtungWachs.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWachs.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWachs.Location = New System.Drawing.Point(3, 204)
        Me.txtWichtungWachs.Name = "txtWichtungWachs"
        Me.txtWichtungWachs.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWachs.TabIndex = 45
        Me.txtWichtungWachs.Text = "0"
        Me.txtWichtungWachs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungWinter
        '
        Me.txtWichtungWinter.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungWinter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungWinter.Location = New System.Drawing.Point(3, 60)
        Me.txtWichtungWinter.Name = "txtWichtungWinter"
        Me.txtWichtungWinter.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungWinter.TabIndex = 35
        Me.txtWichtungWinter.Text = "0"
        Me.txtWichtungWinter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungPropolis
        '
        Me.txtWichtungPropolis.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungPropolis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungPropolis.Location = New System.Drawing.Point(3, 178)
        Me.txtWichtungPropolis.Name = "txtWichtungPropolis"
        Me.txtWichtungPropolis.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungPropolis.TabIndex = 43
        Me.txtWichtungPropolis.Text = "0"
        Me.txtWichtungPropolis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungFruehjahr
        '
        Me.txtWichtungFruehjahr.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungFruehjahr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungFruehjahr.Location = New System.Drawing.Point(3, 89)
        Me.txtWichtungFruehjahr.Name = "txtWichtungFruehjahr"
        Me.txtWichtungFruehjahr.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungFruehjahr.TabIndex = 37
        Me.txtWichtungFruehjahr.Text = "0"
        Me.txtWichtungFruehjahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungPollen
        '
        Me.txtWichtungPollen.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungPollen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungPollen.Location = New System.Drawing.Point(3, 147)
        Me.txtWichtungPollen.Name = "txtWichtungPollen"
        Me.txtWichtungPollen.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungPollen.TabIndex = 41
        Me.txtWichtungPollen.Text = "0"
        Me.txtWichtungPollen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWichtungFruchtbarkeit
        '
        Me.txtWichtungFruchtbarkeit.BackColor = System.Drawing.Color.Orange
        Me.txtWichtungFruchtbarkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWichtungFruchtbarkeit.Location = New System.Drawing.Point(3, 118)
        Me.txtWichtungFruchtbarkeit.Name = "txtWichtungFruchtbarkeit"
        Me.txtWichtungFruchtbarkeit.Size = New System.Drawing.Size(25, 22)
        Me.txtWichtungFruchtbarkeit.TabIndex = 39
        Me.txtWichtungFruchtbarkeit.Text = "0"
        Me.txtWichtungFruchtbarkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSummeWachs
        '
        Me.lblSummeWachs.AutoSize = True
        Me.lblSummeWachs.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeWachs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeWachs.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeWachs.Location = New System.Drawing.Point(240, 219)
        Me.lblSummeWachs.Name = "lblSummeWachs"
        Me.lblSummeWachs.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeWachs.TabIndex = 25
        Me.lblSummeWachs.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeWachs, "Durchschnittswert")
        '
        'chkPropolis
        '
        Me.chkPropolis.AutoSize = True
        Me.chkPropolis.Location = New System.Drawing.Point(5, 193)
        Me.chkPropolis.Name = "chkPropolis"
        Me.chkPropolis.Size = New System.Drawing.Size(15, 14)
        Me.chkPropolis.TabIndex = 44
        Me.chkPropolis.UseVisualStyleBackColor = True
        '
        'chkvitalitaetbrut
        '
        Me.chkvitalitaetbrut.AutoSize = True
        Me.chkvitalitaetbrut.Location = New System.Drawing.Point(5, 51)
        Me.chkvitalitaetbrut.Name = "chkvitalitaetbrut"
        Me.chkvitalitaetbrut.Size = New System.Drawing.Size(15, 14)
        Me.chkvitalitaetbrut.TabIndex = 34
        Me.chkvitalitaetbrut.UseVisualStyleBackColor = True
        '
        'lblSummePropolis
        '
        Me.lblSummePropolis.AutoSize = True
        Me.lblSummePropolis.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummePropolis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummePropolis.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummePropolis.Location = New System.Drawing.Point(240, 190)
        Me.lblSummePropolis.Name = "lblSummePropolis"
        Me.lblSummePropolis.Size = New System.Drawing.Size(2, 20)
        Me.lblSummePropolis.TabIndex = 24
        Me.lblSummePropolis.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummePropolis, "Durchschnittswert")
        '
        'lblSummePolleneintrag
        '
        Me.lblSummePolleneintrag.AutoSize = True
        Me.lblSummePolleneintrag.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummePolleneintrag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummePolleneintrag.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummePolleneintrag.Location = New System.Drawing.Point(240, 159)
        Me.lblSummePolleneintrag.Name = "lblSummePolleneintrag"
        Me.lblSummePolleneintrag.Size = New System.Drawing.Size(2, 20)
        Me.lblSummePolleneintrag.TabIndex = 23
        Me.lblSummePolleneintrag.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummePolleneintrag, "Durchschnittswert")
        '
        'chkPolleneintrag
        '
        Me.chkPolleneintrag.AutoSize = True
        Me.chkPolleneintrag.Location = New System.Drawing.Point(5, 164)
        Me.chkPolleneintrag.Name = "chkPolleneintrag"
        Me.chkPolleneintrag.Size = New System.Drawing.Size(15, 14)
        Me.chkPolleneintrag.TabIndex = 42
        Me.chkPolleneintrag.UseVisualStyleBackColor = True
        '
        'chkWinter
        '
        Me.chkWinter.AutoSize = True
        Me.chkWinter.Location = New System.Drawing.Point(5, 80)
        Me.chkWinter.Name = "chkWinter"
        Me.chkWinter.Size = New System.Drawing.Size(15, 14)
        Me.chkWinter.TabIndex = 36
        Me.chkWinter.UseVisualStyleBackColor = True
        '
        'lblSummeFruchtbarkeit
        '
        Me.lblSummeFruchtbarkeit.AutoSize = True
        Me.lblSummeFruchtbarkeit.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeFruchtbarkeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeFruchtbarkeit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeFruchtbarkeit.Location = New System.Drawing.Point(240, 130)
        Me.lblSummeFruchtbarkeit.Name = "lblSummeFruchtbarkeit"
        Me.lblSummeFruchtbarkeit.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeFruchtbarkeit.TabIndex = 22
        Me.lblSummeFruchtbarkeit.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeFruchtbarkeit, "Durchschnittswert")
        '
        'lblSummeFrühjahrsentwicklung
        '
        Me.lblSummeFrühjahrsentwicklung.AutoSize = True
        Me.lblSummeFrühjahrsentwicklung.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeFrühjahrsentwicklung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeFrühjahrsentwicklung.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeFrühjahrsentwicklung.Location = New System.Drawing.Point(240, 101)
        Me.lblSummeFrühjahrsentwicklung.Name = "lblSummeFrühjahrsentwicklung"
        Me.lblSummeFrühjahrsentwicklung.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeFrühjahrsentwicklung.TabIndex = 21
        Me.lblSummeFrühjahrsentwicklung.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeFrühjahrsentwicklung, "Durchschnittswert")
        '
        'chkFruchtbarkeit
        '
        Me.chkFruchtbarkeit.AutoSize = True
        Me.chkFruchtbarkeit.Location = New System.Drawing.Point(5, 136)
        Me.chkFruchtbarkeit.Name = "chkFruchtbarkeit"
        Me.chkFruchtbarkeit.Size = New System.Drawing.Size(15, 14)
        Me.chkFruchtbarkeit.TabIndex = 40
        Me.chkFruchtbarkeit.UseVisualStyleBackColor = True
        '
        'chkFruehjahr
        '
        Me.chkFruehjahr.AutoSize = True
        Me.chkFruehjahr.Location = New System.Drawing.Point(5, 107)
        Me.chkFruehjahr.Name = "chkFruehjahr"
        Me.chkFruehjahr.Size = New System.Drawing.Size(15, 14)
        Me.chkFruehjahr.TabIndex = 38
        Me.chkFruehjahr.UseVisualStyleBackColor = True
        '
        'lblSummeWinterfestigkeit
        '
        Me.lblSummeWinterfestigkeit.AutoSize = True
        Me.lblSummeWinterfestigkeit.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeWinterfestigkeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeWinterfestigkeit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeWinterfestigkeit.Location = New System.Drawing.Point(240, 72)
        Me.lblSummeWinterfestigkeit.Name = "lblSummeWinterfestigkeit"
        Me.lblSummeWinterfestigkeit.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeWinterfestigkeit.TabIndex = 20
        Me.lblSummeWinterfestigkeit.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeWinterfestigkeit, "Durchschnittswert")
        '
        'lblSummeVitalitätBrut
        '
        Me.lblSummeVitalitätBrut.AutoSize = True
        Me.lblSummeVitalitätBrut.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeVitalitätBrut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeVitalitätBrut.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeVitalitätBrut.Location = New System.Drawing.Point(240, 43)
        Me.lblSummeVitalitätBrut.Name = "lblSummeVitalitätBrut"
        Me.lblSummeVitalitätBrut.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeVitalitätBrut.TabIndex = 19
        Me.lblSummeVitalitätBrut.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeVitalitätBrut, "Durchschnittswert")
        '
        'lblSummeVitalitätBienen
        '
        Me.lblSummeVitalitätBienen.AutoSize = True
        Me.lblSummeVitalitätBienen.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblSummeVitalitätBienen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummeVitalitätBienen.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeVitalitätBienen.Location = New System.Drawing.Point(240, 17)
        Me.lblSummeVitalitätBienen.Name = "lblSummeVitalitätBienen"
        Me.lblSummeVitalitätBienen.Size = New System.Drawing.Size(2, 20)
        Me.lblSummeVitalitätBienen.TabIndex = 18
        Me.lblSummeVitalitätBienen.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblSummeVitalitätBienen, "Durchschnittswert")
        '
        'txtWachsertrag
        '
        Me.txtWachsertrag.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWachsertrag.Location = New System.Drawing.Point(200, 219)
        Me.txtWachsertrag.MaxLength = 4
        Me.txtWachsertrag.Name = "txtWachsertrag"
        Me.txtWachsertrag.Size = New System.Drawing.Size(40, 22)
        Me.txtWachsertrag.TabIndex = 16
        Me.txtWachsertrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPolleneintrag
        '
        Me.txtPolleneintrag.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolleneintrag.Location = New System.Drawing.Point(200, 159)
        Me.txtPolleneintrag.MaxLength = 4
        Me.txtPolleneintrag.Name = "txtPolleneintrag"
        Me.txtPolleneintrag.Size = New System.Drawing.Size(40, 22)
        Me.txtPolleneintrag.TabIndex = 14
        Me.txtPolleneintrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPropolis
        '
        Me.txtPropolis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPropolis.Location = New System.Drawing.Point(200, 190)
        Me.txtPropolis.MaxLength = 4
        Me.txtPropolis.Name = "txtPropolis"
        Me.txtPropolis.Size = New System.Drawing.Size(40, 22)
        Me.txtPropolis.TabIndex = 15
        Me.txtPropolis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFruchtbarkeit
        '
        Me.txtFruchtbarkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFruchtbarkeit.Location = New System.Drawing.Point(200, 130)
        Me.txtFruchtbarkeit.MaxLength = 4
        Me.txtFruchtbarkeit.Name = "txtFruchtbarkeit"
        Me.txtFruchtbarkeit.Size = New System.Drawing.Size(40, 22)
        Me.txtFruchtbarkeit.TabIndex = 13
        Me.txtFruchtbarkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFrühjahrsentwicklung
        '
        Me.txtFrühjahrsentwicklung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrühjahrsentwicklung.Location = New System.Drawing.Point(200, 101)
        Me.txtFrühjahrsentwicklung.MaxLength = 4
        Me.txtFrühjahrsentwicklung.Name = "txtFrühjahrsentwicklung"
        Me.txtFrühjahrsentwicklung.Size = New System.Drawing.Size(40, 22)
        Me.txtFrühjahrsentwicklung.TabIndex = 12
        Me.txtFrühjahrsentwicklung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVitalitätBrut
        '
        Me.txtVitalitätBrut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVitalitätBrut.Location = New System.Drawing.Point(200, 43)
        Me.txtVitalitätBrut.MaxLength = 4
        Me.txtVitalitätBrut.Name = "txtVitalitätBrut"
        Me.txtVitalitätBrut.Size = New System.Drawing.Size(40, 22)
        Me.txtVitalitätBrut.TabIndex = 10
        Me.txtVitalitätBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVitalitätBienen
        '
        Me.txtVitalitätBienen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVitalitätBienen.Location = New System.Drawing.Point(200, 17)
        Me.txtVitalitätBienen.MaxLength = 4
        Me.txtVitalitätBienen.Name = "txtVitalitätBienen"
        Me.txtVitalitätBienen.Size = New System.Drawing.Size(40, 22)
        Me.txtVitalitätBienen.TabIndex = 9
        Me.txtVitalitätBienen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWinterfestigkeit
        '
        Me.txtWinterfestigkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWinterfestigkeit.Location = New System.Drawing.Point(200, 72)
        Me.txtWinterfestigkeit.MaxLength = 4
        Me.txtWinterfestigkeit.Name = "txtWinterfestigkeit"
        Me.txtWinterfestigkeit.Size = New System.Drawing.Size(40, 22)
        Me.txtWinterfestigkeit.TabIndex = 11
        Me.txtWinterfestigkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWachs
        '
        Me.lblWachs.AutoSize = True
        Me.lblWachs.Location = New System.Drawing.Point(25, 219)
        Me.lblWachs.Name = "lblWachs"
        Me.lblWachs.Size = New System.Drawing.Size(51, 14)
        Me.lblWachs.TabIndex = 17
        Me.lblWachs.Text = "Wachs"
        '
        'lblPropolis
        '
        Me.lblPropolis.AutoSize = True
        Me.lblPropolis.Location = New System.Drawing.Point(25, 193)
        Me.lblPropolis.Name = "lblPropolis"
        Me.lblPropolis.Size = New System.Drawing.Size(61, 14)
        Me.lblPropolis.TabIndex = 16
        Me.lblPropolis.Text = "Propolis"
        '
        'lblPolleneintrag
        '
        Me.lblPolleneintrag.AutoSize = True
        Me.lblPolleneintrag.Location = New System.Drawing.Point(25, 164)
        Me.lblPolleneintrag.Name = "lblPolleneintrag"
        Me.lblPolleneintrag.Size = New System.Drawing.Size(95, 14)
        Me.lblPolleneintrag.TabIndex = 15
        Me.lblPolleneintrag.Text = "Polleneintrag"
        '
        'lblFruchtbarkeit
        '
        Me.lblFruchtbarkeit.AutoSize = True
        Me.lblFruchtbarkeit.Location = New System.Drawing.Point(25, 135)
        Me.lblFruchtbarkeit.Name = "lblFruchtbarkeit"
        Me.lblFruchtbarkeit.Size = New System.Drawing.Size(96, 14)
        Me.lblFruchtbarkeit.TabIndex = 14
        Me.lblFruchtbarkeit.Text = "Fruchtbarkeit"
        '
        'lblFrühjahrsentwicklung
        '
        Me.lblFrühjahrsentwicklung.AutoSize = True
        Me.lblFrühjahrsentwicklung.Location = New System.Drawing.Point(25, 106)
        Me.lblFrühjahrsentwicklung.Name = "lblFrühjahrsentwicklung"
        Me.lblFrühjahrsentwicklung.Size = New System.Drawing.Size(151, 14)
        Me.lblFrühjahrsentwicklung.TabIndex = 13
        Me.lblFrühjahrsentwicklung.Text = "Frühjahrsentwicklung"
        '
        'lblWinterfestigkeit
        '
        Me.lblWinterfestigkeit.AutoSize = True
        Me.lblWinterfestigkeit.Location = New System.Drawing.Point(25, 81)
        Me.lblWinterfestigkeit.Name = "lblWinterfestigkeit"
        Me.lblWinterfestigkeit.Size = New System.Drawing.Size(114, 14)
        Me.lblWinterfestigkeit.TabIndex = 12
        Me.lblWinterfestigkeit.Text = "Winterfestigkeit"
        '
        'lblVitalitätBrut
        '
        Me.lblVitalitätBrut.AutoSize = True
        Me.lblVitalitätBrut.Location = New System.Drawing.Point(25, 54)
        Me.lblVitalitätBrut.Name = "lblVitalitätBrut"
        Me.lblVitalitätBrut.Size = New System.Drawing.Size(87, 14)
        Me.lblVitalitätBrut.TabIndex = 11
        Me.lblVitalitätBrut.Text = "VitalitätBrut"
        '
        'lblVitalitätBienen
        '
        Me.lblVitalitätBienen.AutoSize = True
        Me.lblVitalitätBienen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVitalitätBienen.ForeColor = System.Drawing.Color.Black
        Me.lblVitalitätBienen.Location = New System.Drawing.Point(25, 26)
        Me.lblVitalitätBienen.Name = "lblVitalitätBienen"
        Me.lblVitalitätBienen.Size = New System.Drawing.Size(104, 14)
        Me.lblVitalitätBienen.TabIndex = 10
        Me.lblVitalitätBienen.Text = "VitalitätBienen"
        '
        'BoxKrankheiten
        '
        Me.BoxKrankheiten.Controls.Add(Me.lblKrankheiten)
        Me.BoxKrankheiten.Controls.Add(Me.txtSonstigeKrankheit)
        Me.BoxKrankheiten.Controls.Add(Me.chkAmerikFaulbrut)
        Me.BoxKrankheiten.Controls.Add(Me.chkEuropFaulbrut)
        Me.BoxKrankheiten.Controls.Add(Me.chkVirusbefall)
        Me.BoxKrankheiten.Controls.Add(Me.chkParalyse)
        Me.BoxKrankheiten.Controls.Add(Me.chkTracheenmilbe)
        Me.BoxKrankheiten.Controls.Add(Me.chkAmöbenruhr)
        Me.BoxKrankheiten.Controls.Add(Me.chkNosematose)
        Me.BoxKrankheiten.Controls.Add(Me.chkSteinbrut)
        Me.BoxKrankheiten.Controls.Add(Me.chkSackbrut)
        Me.BoxKrankheiten.Controls.Add(Me.chkKalkbrut)
        Me.BoxKrankheiten.Location = New System.Drawing.Point(700, 110)
        Me.BoxKrankheiten.Name = "BoxKrankheiten"
        Me.BoxKrankheiten.Size = New System.Drawing.Size(300, 280)
        Me.BoxKrankheiten.TabIndex = 8
        Me.BoxKrankheiten.TabStop = False
        Me.BoxKrankheiten.Text = "Sonstige Krankheiten"
        '
        'lblKrankheiten
        '
        Me.lblKrankheiten.AutoSize = True
        Me.lblKrankheiten.Location = New System.Drawing.Point(7, 153)
        Me.lblKrankheiten.Name = "lblKrankheiten"
        Me.lblKrankheiten.Size = New System.Drawing.Size(132, 14)
        Me.lblKrankheiten.TabIndex = 22
        Me.lblKrankheiten.Text = "Sonstige Krankheit"
        '
        'txtSonstigeKrankheit
        '
        Me.txtSonstigeKrankheit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSonstigeKrankheit.Location = New System.Drawing.Point(6, 171)
        Me.txtSonstigeKrankheit.Multiline = True
        Me.txtSonstigeKrankheit.Name = "txtSonstigeKrankheit"
        Me.txtSonstigeKrankheit.Size = New System.Drawing.Size(288, 84)
        Me.txtSonstigeKrankheit.TabIndex = 10
        Me.txtSonstigeKrankheit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkAmerikFaulbrut
        '
        Me.chkAmerikFaulbrut.AutoSize = True
        Me.chkAmerikFaulbrut.Location = New System.Drawing.Point(161, 121)
        Me.chkAmerikFaulbrut.Name = "chkAmerikFaulbrut"
        Me.chkAmerikFaulbrut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAmerikFaulbrut.Size = New System.Drawing.Size(136, 18)
        Me.chkAmerikFaulbrut.TabIndex = 9
        Me.chkAmerikFaulbrut.Text = "Amerik. Faulbrut"
        Me.chkAmerikFaulbrut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAmerikFaulbrut.UseVisualStyleBackColor = True
        '
        'chkEuropFaulbrut
        '
        Me.chkEuropFaulbrut.AutoSize = True
        Me.chkEuropFaulbrut.Location = New System.Drawing.Point(161, 97)
        Me.chkEuropFaulbrut.Name = "chkEuropFaulbrut"
        Me.chkEuropFaulbrut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEuropFaulbrut.Size = New System.Drawing.Size(127, 18)
        Me.chkEuropFaulbrut.TabIndex = 8
        Me.chkEuropFaulbrut.Text = "Europ. Faulbrut"
        Me.chkEuropFaulbrut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEuropFaulbrut.UseVisualStyleBackColor = True
        '
        'chkVirusbefall
        '
        Me.chkVirusbefall.AutoSize = True
        Me.chkVirusbefall.Location = New System.Drawing.Point(161, 73)
        Me.chkVirusbefall.Name = "chkVirusbefall"
        Me.chkVirusbefall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVirusbefall.Size = New System.Drawing.Size(97, 18)
        Me.chkVirusbefall.TabIndex = 7
        Me.chkVirusbefall.Text = "Virusbefall"
        Me.chkVirusbefall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkVirusbefall.UseVisualStyleBackColor = True
        '
        'chkParalyse
        '
        Me.chkParalyse.AutoSize = True
        Me.chkParalyse.Location = New System.Drawing.Point(161, 49)
        Me.chkParalyse.Name = "chkParalyse"
        Me.chkParalyse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkParalyse.Size = New System.Drawing.Size(84, 18)
        Me.chkParalyse.TabIndex = 6
        Me.chkParalyse.Text = "Paralyse"
        Me.chkParalyse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkParalyse.UseVisualStyleBackColor = True
        '
        'chkTracheenmilbe
        '
        Me.chkTracheenmilbe.AutoSize = True
        Me.chkTracheenmilbe.Location = New System.Drawing.Point(161, 25)
        Me.chkTracheenmilbe.Name = "chkTracheenmilbe"
        Me.chkTracheenmilbe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTracheenmilbe.Size = New System.Drawing.Size(123, 18)
        Me.chkTracheenmilbe.TabIndex = 5
        Me.chkTracheenmilbe.Text = "Tracheenmilbe"
        Me.chkTracheenmilbe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTracheenmilbe.UseVisualStyleBackColor = True
        '
        'chkAmöbenruhr
        '
        Me.chkAmöbenruhr.AutoSize = True
        Me.chkAmöbenruhr.Location = New System.Drawing.Point(6, 121)
        Me.chkAmöbenruhr.Name = "chkAmöbenruhr"
        Me.chkAmöbenruhr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAmöbenruhr.Size = New System.Drawing.Size(107, 18)
        Me.chkAmöbenruhr.TabIndex = 4
        Me.chkAmöbenruhr.Text = "Amöbenruhr"
        Me.chkAmöbenruhr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAmöbenruhr.UseVisualStyleBackColor = True
        '
        'chkNosematose
        '
        Me.chkNosematose.AutoSize = True
        Me.chkNosematose.Location = New System.Drawing.Point(6, 97)
        Me.chkNosematose.Name = "chkNosematose"
        Me.chkNosematose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNosematose.Size = New System.Drawing.Size(107, 18)
        Me.chkNosematose.TabIndex = 3
        Me.chkNosematose.Text = "Nosematose"
        Me.chkNosematose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkNosematose.UseVisualStyleBackColor = True
        '
        'chkSteinbrut
        '
        Me.chkSteinbrut.AutoSize = True
        Me.chkSteinbrut.Location = New System.Drawing.Point(6, 73)
        Me.chkSteinbrut.Name = "chkSteinbrut"
        Me.chkSteinbrut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSteinbrut.Size = New System.Drawing.Size(91, 18)
        Me.chkSteinbrut.TabIndex = 2
        Me.chkSteinbrut.Text = "Steinbrut "
        Me.chkSteinbrut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSteinbrut.UseVisualStyleBackColor = True
        '
        'chkSackbrut
        '
        Me.chkSackbrut.AutoSize = True
        Me.chkSackbrut.Location = New System.Drawing.Point(6, 49)
        Me.chkSackbrut.Name = "chkSackbrut"
        Me.chkSackbrut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSackbrut.Size = New System.Drawing.Size(93, 18)
        Me.chkSackbrut.TabIndex = 1
        Me.chkSackbrut.Text = "Sackbrut  "
        Me.chkSackbrut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSackbrut.UseVisualStyleBackColor = True
        '
        'chkKalkbrut
        '
        Me.chkKalkbrut.AutoSize = True
        Me.chkKalkbrut.Location = New System.Drawing.Point(6, 25)
        Me.chkKalkbrut.Name = "chkKalkbrut"
        Me.chkKalkbrut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKalkbrut.Size = New System.Drawing.Size(90, 18)
        Me.chkKalkbrut.TabIndex = 0
        Me.chkKalkbrut.Text = "Kalkbrut  "
        Me.chkKalkbrut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkKalkbrut.UseVisualStyleBackColor = True
        '
        'txtZuchtbuchNr
        '
        Me.txtZuchtbuchNr.Enabled = False
        Me.txtZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtbuchNr.Location = New System.Drawing.Point(183, 87)
        Me.txtZuchtbuchNr.Name = "txtZuchtbuchNr"
        Me.txtZuchtbuchNr.Size = New System.Drawing.Size(205, 23)
        Me.txtZuchtbuchNr.TabIndex = 1
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Location = New System.Drawing.Point(542, 55)
        Me.txtBemerkung.MaxLength = 75
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(456, 54)
        Me.txtBemerkung.TabIndex = 2
        '
        'txtErfassungstag
        '
        Me.txtErfassungstag.Location = New System.Drawing.Point(183, 63)
        Me.txtErfassungstag.Name = "txtErfassungstag"
        Me.txtErfassungstag.Size = New System.Drawing.Size(97, 22)
        Me.txtErfassungstag.TabIndex = 0
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(12, 63)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(93, 14)
        Me.lblDatum.TabIndex = 1
        Me.lblDatum.Text = "Anlagedatum"
        '
        'lblZuchtbuchNummer
        '
        Me.lblZuchtbuchNummer.AutoSize = True
        Me.lblZuchtbuchNummer.Location = New System.Drawing.Point(12, 95)
        Me.lblZuchtbuchNummer.Name = "lblZuchtbuchNummer"
        Me.lblZuchtbuchNummer.Size = New System.Drawing.Size(136, 14)
        Me.lblZuchtbuchNummer.TabIndex = 47
        Me.lblZuchtbuchNummer.Text = "Zuchtbuch-Nummer"
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Location = New System.Drawing.Point(445, 93)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(82, 14)
        Me.lblBemerkung.TabIndex = 48
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'DGVUrteil
        '
        Me.DGVUrteil.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVUrteil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVUrteil.Location = New System.Drawing.Point(-100, -100)
        Me.DGVUrteil.Name = "DGVUrteil"
        Me.DGVUrteil.Size = New System.Drawing.Size(2, 6)
        Me.DGVUrteil.TabIndex = 49
        Me.DGVUrteil.Visible = False
        '
        'lblAnzahlBewertung
        '
        Me.lblAnzahlBewertung.AutoSize = True
        Me.lblAnzahlBewertung.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnzahlBewertung.ForeColor = System.Drawing.Color.Black
        Me.lblAnzahlBewertung.Location = New System.Drawing.Point(650, 28)
        Me.lblAnzahlBewertung.Name = "lblAnzahlBewertung"
        Me.lblAnzahlBewertung.Size = New System.Drawing.Size(11, 14)
        Me.lblAnzahlBewertung.TabIndex = 50
        Me.lblAnzahlBewertung.Text = "."
        '
        'lblBeurteilungen
        '
        Me.lblBeurteilungen.AutoSize = True
        Me.lblBeurteilungen.BackColor = System.Drawing.SystemColors.Control
        Me.lblBeurteilungen.ForeColor = System.Drawing.Color.Black
        Me.lblBeurteilungen.Location = New System.Drawing.Point(691, 28)
        Me.lblBeurteilungen.Name = "lblBeurteilungen"
        Me.lblBeurteilungen.Size = New System.Drawing.Size(95, 14)
        Me.lblBeurteilungen.TabIndex = 51
        Me.lblBeurteilungen.Text = "Bewertungen"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 138
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'BoxKönigin
        '
        Me.BoxKönigin.Controls.Add(Me.lblProzentGesamt)
        Me.BoxKönigin.Controls.Add(Me.chkStifte)
        Me.BoxKönigin.Controls.Add(Me.chkKöZellen)
        Me.BoxKönigin.Controls.Add(Me.chkKögesehen)
        Me.BoxKönigin.Controls.Add(Me.txtKöniginZellen)
        Me.BoxKönigin.Location = New System.Drawing.Point(360, 110)
        Me.BoxKönigin.Name = "BoxKönigin"
        Me.BoxKönigin.Size = New System.Drawing.Size(333, 89)
        Me.BoxKönigin.TabIndex = 142
        Me.BoxKönigin.TabStop = False
        Me.BoxKönigin.Text = "Königin"
        '
        'lblProzentGesamt
        '
        Me.lblProzentGesamt.AutoSize = True
        Me.lblProzentGesamt.BackColor = System.Drawing.Color.Lime
        Me.lblProzentGesamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProzentGesamt.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProzentGesamt.Location = New System.Drawing.Point(193, 3)
        Me.lblProzentGesamt.Name = "lblProzentGesamt"
        Me.lblProzentGesamt.Size = New System.Drawing.Size(14, 20)
        Me.lblProzentGesamt.TabIndex = 224
        Me.lblProzentGesamt.Text = "."
        Me.lblProzentGesamt.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblProzentGesamt, "Durchschnittswert")
        '
        'chkStifte
        '
        Me.chkStifte.AutoSize = True
        Me.chkStifte.Location = New System.Drawing.Point(10, 65)
        Me.chkStifte.Name = "chkStifte"
        Me.chkStifte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkStifte.Size = New System.Drawing.Size(180, 18)
        Me.chkStifte.TabIndex = 19
        Me.chkStifte.Text = "Stifte gesehen gesehen"
        Me.chkStifte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStifte.UseVisualStyleBackColor = True
        '
        'chkKöZellen
        '
        Me.chkKöZellen.AutoSize = True
        Me.chkKöZellen.Location = New System.Drawing.Point(10, 41)
        Me.chkKöZellen.Name = "chkKöZellen"
        Me.chkKöZellen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKöZellen.Size = New System.Drawing.Size(182, 18)
        Me.chkKöZellen.TabIndex = 18
        Me.chkKöZellen.Text = "Königin Zellen  gesehen"
        Me.chkKöZellen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkKöZellen.UseVisualStyleBackColor = True
        '
        'chkKögesehen
        '
        Me.chkKögesehen.AutoSize = True
        Me.chkKögesehen.Location = New System.Drawing.Point(10, 18)
        Me.chkKögesehen.Name = "chkKögesehen"
        Me.chkKögesehen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKögesehen.Size = New System.Drawing.Size(134, 18)
        Me.chkKögesehen.TabIndex = 17
        Me.chkKögesehen.Text = "Königin gesehen"
        Me.chkKögesehen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkKögesehen.UseVisualStyleBackColor = True
        '
        'txtKöniginZellen
        '
        Me.txtKöniginZellen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKöniginZellen.Location = New System.Drawing.Point(-100, -100)
        Me.txtKöniginZellen.Name = "txtKöniginZellen"
        Me.txtKöniginZellen.Size = New System.Drawing.Size(42, 22)
        Me.txtKöniginZellen.TabIndex = 0
        Me.txtKöniginZellen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKöniginZellen.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Hinweis"
        '
        'btnTabelleweg
        '
        Me.btnTabelleweg.Image = CType(resources.GetObject("btnTabelleweg.Image"), System.Drawing.Image)
        Me.btnTabelleweg.Location = New System.Drawing.Point(942, 12)
        Me.btnTabelleweg.Name = "btnTabelleweg"
        Me.btnTabelleweg.Size = New System.Drawing.Size(28, 31)
        Me.btnTabelleweg.TabIndex = 184
        Me.ToolTip1.SetToolTip(Me.btnTabelleweg, "Krankheiten eingeben !")
        Me.btnTabelleweg.UseVisualStyleBackColor = True
        '
        'lblWertungSystem
        '
        Me.lblWertungSystem.AutoSize = True
        Me.lblWertungSystem.BackColor = System.Drawing.SystemColors.Control
        Me.lblWertungSystem.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWertungSystem.ForeColor = System.Drawing.Color.Black
        Me.lblWertungSystem.Location = New System.Drawing.Point(820, 25)
        Me.lblWertungSystem.Name = "lblWertungSystem"
        Me.lblWertungSystem.Size = New System.Drawing.Size(71, 18)
        Me.lblWertungSystem.TabIndex = 185
        Me.lblWertungSystem.Text = "System"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.ToolStripSeparator1, Me.TSPrintErgebnis, Me.ToolStripSeparator8, Me.TSVorbelegung, Me.ToolStripSeparator3, Me.TSTabelle, Me.ToolStripSeparator7, Me.TSWichtung, Me.ToolStripSeparator5, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 219
        Me.TStrip1.Text = "TS"
        '
        'TSNeu
        '
        Me.TSNeu.Image = CType(resources.GetObject("TSNeu.Image"), System.Drawing.Image)
        Me.TSNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeu.Name = "TSNeu"
        Me.TSNeu.Size = New System.Drawing.Size(36, 49)
        Me.TSNeu.Text = "Neu"
        Me.TSNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSNeu.ToolTipText = "Neu"
        '
        'TSSave
        '
        Me.TSSave.Image = CType(resources.GetObject("TSSave.Image"), System.Drawing.Image)
        Me.TSSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Size = New System.Drawing.Size(36, 49)
        Me.TSSave.Text = "Save"
        Me.TSSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCancel
        '
        Me.TSCancel.Image = CType(resources.GetObject("TSCancel.Image"), System.Drawing.Image)
        Me.TSCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancel.Name = "TSCancel"
        Me.TSCancel.Size = New System.Drawing.Size(45, 49)
        Me.TSCancel.Text = "Cancel"
        Me.TSCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSPrint
        '
        Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
        Me.TSPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint.Name = "TSPrint"
        Me.TSPrint.Size = New System.Drawing.Size(36, 49)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrint.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'TSPrintErgebnis
        '
        Me.TSPrintErgebnis.Image = CType(resources.GetObject("TSPrintErgebnis.Image"), System.Drawing.Image)
        Me.TSPrintErgebnis.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrintErgebnis.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrintErgebnis.Name = "TSPrintErgebnis"
        Me.TSPrintErgebnis.Size = New System.Drawing.Size(36, 49)
        Me.TSPrintErgebnis.Text = "Print"
        Me.TSPrintErgebnis.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrintErgebnis.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrintErgebnis.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'TSVorbelegung
        '
        Me.TSVorbelegung.Image = CType(resources.GetObject("TSVorbelegung.Image"), System.Drawing.Image)
        Me.TSVorbelegung.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVorbelegung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVorbelegung.Name = "TSVorbelegung"
        Me.TSVorbelegung.Size = New System.Drawing.Size(88, 49)
        Me.TSVorbelegung.Text = "Vorbelegung"
        Me.TSVorbelegung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVorbelegung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'TSTabelle
        '
        Me.TSTabelle.Image = CType(resources.GetObject("TSTabelle.Image"), System.Drawing.Image)
        Me.TSTabelle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSTabelle.Name = "TSTabelle"
        Me.TSTabelle.Size = New System.Drawing.Size(47, 49)
        Me.TSTabelle.Text = "Tabelle"
        Me.TSTabelle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
        '
        'TSWichtung
        '
        Me.TSWichtung.Checked = True
        Me.TSWichtung.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TSWichtung.Image = CType(resources.GetObject("TSWichtung.Image"), System.Drawing.Image)
        Me.TSWichtung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSWichtung.Name = "TSWichtung"
        Me.TSWichtung.Size = New System.Drawing.Size(62, 49)
        Me.TSWichtung.Text = "Wichtung"
        Me.TSWichtung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'TSHelp
        '
        Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
        Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Size = New System.Drawing.Size(36, 49)
        Me.TSHelp.Text = "Help"
        Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHelp.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'TSExit
        '
        Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
        Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Size = New System.Drawing.Size(36, 49)
        Me.TSExit.Text = "Exit"
        Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSExit.ToolTipText = "Beenden"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'lblPruefvolk
        '
        Me.lblPruefvolk.AutoSize = True
        Me.lblPruefvolk.Location = New System.Drawing.Point(6, 11)
        Me.lblPruefvolk.Name = "lblPruefvolk"
        Me.lblPruefvolk.Size = New System.Drawing.Size(63, 14)
        Me.lblPruefvolk.TabIndex = 221
        Me.lblPruefvolk.Text = "Prüfvolk"
        '
        'lblPruefgruppe
        '
        Me.lblPruefgruppe.AutoSize = True
        Me.lblPruefgruppe.Location = New System.Drawing.Point(181, 11)
        Me.lblPruefgruppe.Name = "lblPruefgruppe"
        Me.lblPruefgruppe.Size = New System.Drawing.Size(63, 14)
        Me.lblPruefgruppe.TabIndex = 222
        Me.lblPruefgruppe.Text = "Prüfvolk"
        '
        'GroupPruef
        '
        Me.GroupPruef.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPruef.Controls.Add(Me.lblPruefgruppe)
        Me.GroupPruef.Controls.Add(Me.lblPruefvolk)
        Me.GroupPruef.ForeColor = System.Drawing.Color.Crimson
        Me.GroupPruef.Location = New System.Drawing.Point(286, 55)
        Me.GroupPruef.Name = "GroupPruef"
        Me.GroupPruef.Size = New System.Drawing.Size(250, 30)
        Me.GroupPruef.TabIndex = 223
        Me.GroupPruef.TabStop = False
        '
        'frmStockBeurteilung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.chkHonig)
        Me.Controls.Add(Me.chkvarroa)
        Me.Controls.Add(Me.GroupPruef)
        Me.Controls.Add(Me.lblBeurteilungen)
        Me.Controls.Add(Me.lblAnzahlBewertung)
        Me.Controls.Add(Me.lblWertungSystem)
        Me.Controls.Add(Me.btnTabelleweg)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DGVUrteil)
        Me.Controls.Add(Me.lblBemerkung)
        Me.Controls.Add(Me.BoxVarroa)
        Me.Controls.Add(Me.lblZuchtbuchNummer)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtErfassungstag)
        Me.Controls.Add(Me.txtBemerkung)
        Me.Controls.Add(Me.txtZuchtbuchNr)
        Me.Controls.Add(Me.BoxSonstiges)
        Me.Controls.Add(Me.BoxHonig)
        Me.Controls.Add(Me.BoxFutter)
        Me.Controls.Add(Me.BoxWaben)
        Me.Controls.Add(Me.BoxBeurteilung)
        Me.Controls.Add(Me.BoxKönigin)
        Me.Controls.Add(Me.BoxKrankheiten)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmStockBeurteilung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stockbeurteilung und Durchsicht"
        CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxWaben.ResumeLayout(False)
        Me.BoxWaben.PerformLayout()
        Me.Panel_Waben.ResumeLayout(False)
        Me.Panel_Waben.PerformLayout()
        Me.BoxBeurteilung.ResumeLayout(False)
        Me.BoxBeurteilung.PerformLayout()
        Me.Panel_Beurteilung.ResumeLayout(False)
        Me.Panel_Beurteilung.PerformLayout()
        Me.BoxVarroa.ResumeLayout(False)
        Me.BoxVarroa.PerformLayout()
        Me.BoxHonig.ResumeLayout(False)
        Me.BoxHonig.PerformLayout()
        Me.BoxFutter.ResumeLayout(False)
        Me.BoxFutter.PerformLayout()
        Me.BoxSonstiges.ResumeLayout(False)
        Me.BoxSonstiges.PerformLayout()
        Me.Panel_Sonstiges.ResumeLayout(False)
        Me.Panel_Sonstiges.PerformLayout()
        Me.BoxKrankheiten.ResumeLayout(False)
        Me.BoxKrankheiten.PerformLayout()
        CType(Me.DGVUrteil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxKönigin.ResumeLayout(False)
        Me.BoxKönigin.PerformLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZuchtbuch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.GroupPruef.ResumeLayout(False)
        Me.GroupPruef.PerformLayout()
        CType(Me.BSWichtung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSErgebnisse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
