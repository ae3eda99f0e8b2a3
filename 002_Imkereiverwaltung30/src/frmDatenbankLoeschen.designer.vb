<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatenbankLoeschen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatenbankLoeschen))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVolki = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceVölker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceZucht = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceCounter = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.BindingSourceImker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceIMKERDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceImker2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceKönigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.PBar = New System.Windows.Forms.ProgressBar
        Me.BtnExit = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkFahrzeuge = New System.Windows.Forms.CheckBox
        Me.chkArtikel = New System.Windows.Forms.CheckBox
        Me.chkWetter = New System.Windows.Forms.CheckBox
        Me.chkSchleuderungen = New System.Windows.Forms.CheckBox
        Me.chkAbfüllungen = New System.Windows.Forms.CheckBox
        Me.radioEinzelne = New System.Windows.Forms.RadioButton
        Me.chkImkerdaten = New System.Windows.Forms.CheckBox
        Me.radioAlle = New System.Windows.Forms.RadioButton
        Me.chkInventar = New System.Windows.Forms.CheckBox
        Me.chkStockkarten = New System.Windows.Forms.CheckBox
        Me.chkKontenKasse = New System.Windows.Forms.CheckBox
        Me.chkAdressen = New System.Windows.Forms.CheckBox
        Me.chkStand = New System.Windows.Forms.CheckBox
        Me.BindingSourceStockwerte = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.BindingSourceTexte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceParameter = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtPflegevolk = New System.Windows.Forms.MaskedTextBox
        Me.txtUmlarven = New System.Windows.Forms.MaskedTextBox
        Me.txtAnnahmekontrolle = New System.Windows.Forms.MaskedTextBox
        Me.txtUmhängen = New System.Windows.Forms.MaskedTextBox
        Me.txtKäfigen6 = New System.Windows.Forms.MaskedTextBox
        Me.txtKäfigen12 = New System.Windows.Forms.MaskedTextBox
        Me.txtSchlupf = New System.Windows.Forms.MaskedTextBox
        Me.txtVölkchen = New System.Windows.Forms.MaskedTextBox
        Me.txtZurBelegstelle = New System.Windows.Forms.MaskedTextBox
        Me.txtVonBelegstelle = New System.Windows.Forms.MaskedTextBox
        Me.txtSerie = New System.Windows.Forms.TextBox
        Me.txtJahrSerie = New System.Windows.Forms.MaskedTextBox
        Me.txtBeginntag = New System.Windows.Forms.MaskedTextBox
        Me.BindingSourceAnpaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSZwerg = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVolki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceZucht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceImker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceIMKERDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceImker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceKönigin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSourceStockwerte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceTexte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAnpaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZwerg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 215)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(914, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PBar
        '
        Me.PBar.Location = New System.Drawing.Point(12, 12)
        Me.PBar.Name = "PBar"
        Me.PBar.Size = New System.Drawing.Size(888, 23)
        Me.PBar.Step = 1
        Me.PBar.TabIndex = 40
        '
        'BtnExit
        '
        Me.BtnExit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Image = CType(resources.GetObject("BtnExit.Image"), System.Drawing.Image)
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(725, 126)
        Me.BtnExit.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(175, 75)
        Me.BtnExit.TabIndex = 22
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(761, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(102, 21)
        Me.TextBox1.TabIndex = 41
        Me.TextBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkFahrzeuge)
        Me.GroupBox1.Controls.Add(Me.chkArtikel)
        Me.GroupBox1.Controls.Add(Me.chkWetter)
        Me.GroupBox1.Controls.Add(Me.chkSchleuderungen)
        Me.GroupBox1.Controls.Add(Me.chkAbfüllungen)
        Me.GroupBox1.Controls.Add(Me.radioEinzelne)
        Me.GroupBox1.Controls.Add(Me.chkImkerdaten)
        Me.GroupBox1.Controls.Add(Me.radioAlle)
        Me.GroupBox1.Controls.Add(Me.chkInventar)
        Me.GroupBox1.Controls.Add(Me.chkStockkarten)
        Me.GroupBox1.Controls.Add(Me.chkKontenKasse)
        Me.GroupBox1.Controls.Add(Me.chkAdressen)
        Me.GroupBox1.Controls.Add(Me.chkStand)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(910, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(888, 204)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'chkFahrzeuge
        '
        Me.chkFahrzeuge.AutoSize = True
        Me.chkFahrzeuge.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFahrzeuge.Location = New System.Drawing.Point(398, 151)
        Me.chkFahrzeuge.Name = "chkFahrzeuge"
        Me.chkFahrzeuge.Size = New System.Drawing.Size(95, 20)
        Me.chkFahrzeuge.TabIndex = 50
        Me.chkFahrzeuge.Text = "Fahrzeuge"
        Me.chkFahrzeuge.UseVisualStyleBackColor = True
        '
        'chkArtikel
        '
        Me.chkArtikel.AutoSize = True
        Me.chkArtikel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkArtikel.Location = New System.Drawing.Point(7, 151)
        Me.chkArtikel.Name = "chkArtikel"
        Me.chkArtikel.Size = New System.Drawing.Size(68, 20)
        Me.chkArtikel.TabIndex = 49
        Me.chkArtikel.Text = "Artikel"
        Me.chkArtikel.UseVisualStyleBackColor = True
        '
        'chkWetter
        '
        Me.chkWetter.AutoSize = True
        Me.chkWetter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWetter.Location = New System.Drawing.Point(7, 177)
        Me.chkWetter.Name = "chkWetter"
        Me.chkWetter.Size = New System.Drawing.Size(69, 20)
        Me.chkWetter.TabIndex = 48
        Me.chkWetter.Text = "Wetter"
        Me.chkWetter.UseVisualStyleBackColor = True
        '
        'chkSchleuderungen
        '
        Me.chkSchleuderungen.AutoSize = True
        Me.chkSchleuderungen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSchleuderungen.Location = New System.Drawing.Point(398, 99)
        Me.chkSchleuderungen.Name = "chkSchleuderungen"
        Me.chkSchleuderungen.Size = New System.Drawing.Size(132, 20)
        Me.chkSchleuderungen.TabIndex = 46
        Me.chkSchleuderungen.Text = "Schleuderungen"
        Me.chkSchleuderungen.UseVisualStyleBackColor = True
        '
        'chkAbfüllungen
        '
        Me.chkAbfüllungen.AutoSize = True
        Me.chkAbfüllungen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAbfüllungen.Location = New System.Drawing.Point(398, 73)
        Me.chkAbfüllungen.Name = "chkAbfüllungen"
        Me.chkAbfüllungen.Size = New System.Drawing.Size(104, 20)
        Me.chkAbfüllungen.TabIndex = 45
        Me.chkAbfüllungen.Text = "Abfüllungen"
        Me.chkAbfüllungen.UseVisualStyleBackColor = True
        '
        'radioEinzelne
        '
        Me.radioEinzelne.AutoSize = True
        Me.radioEinzelne.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioEinzelne.Location = New System.Drawing.Point(398, 20)
        Me.radioEinzelne.Name = "radioEinzelne"
        Me.radioEinzelne.Size = New System.Drawing.Size(357, 20)
        Me.radioEinzelne.TabIndex = 46
        Me.radioEinzelne.TabStop = True
        Me.radioEinzelne.Text = "Einzelne Tabellen  aus der Version 2.0  übernehmen"
        Me.radioEinzelne.UseVisualStyleBackColor = True
        Me.radioEinzelne.Visible = False
        '
        'chkImkerdaten
        '
        Me.chkImkerdaten.AutoSize = True
        Me.chkImkerdaten.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkImkerdaten.Location = New System.Drawing.Point(7, 47)
        Me.chkImkerdaten.Name = "chkImkerdaten"
        Me.chkImkerdaten.Size = New System.Drawing.Size(168, 20)
        Me.chkImkerdaten.TabIndex = 44
        Me.chkImkerdaten.Text = "Eigene Daten ( Imker )"
        Me.chkImkerdaten.UseVisualStyleBackColor = True
        '
        'radioAlle
        '
        Me.radioAlle.AutoSize = True
        Me.radioAlle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAlle.Location = New System.Drawing.Point(7, 20)
        Me.radioAlle.Name = "radioAlle"
        Me.radioAlle.Size = New System.Drawing.Size(301, 20)
        Me.radioAlle.TabIndex = 45
        Me.radioAlle.TabStop = True
        Me.radioAlle.Text = "Alle Daten aus der Version 2.0 übernehmen"
        Me.radioAlle.UseVisualStyleBackColor = True
        Me.radioAlle.Visible = False
        '
        'chkInventar
        '
        Me.chkInventar.AutoSize = True
        Me.chkInventar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInventar.Location = New System.Drawing.Point(7, 125)
        Me.chkInventar.Name = "chkInventar"
        Me.chkInventar.Size = New System.Drawing.Size(79, 20)
        Me.chkInventar.TabIndex = 43
        Me.chkInventar.Text = "Inventar"
        Me.chkInventar.UseVisualStyleBackColor = True
        '
        'chkStockkarten
        '
        Me.chkStockkarten.AutoSize = True
        Me.chkStockkarten.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStockkarten.Location = New System.Drawing.Point(398, 125)
        Me.chkStockkarten.Name = "chkStockkarten"
        Me.chkStockkarten.Size = New System.Drawing.Size(172, 20)
        Me.chkStockkarten.TabIndex = 42
        Me.chkStockkarten.Text = "Stockkarten der Völker"
        Me.chkStockkarten.UseVisualStyleBackColor = True
        '
        'chkKontenKasse
        '
        Me.chkKontenKasse.AutoSize = True
        Me.chkKontenKasse.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkKontenKasse.Location = New System.Drawing.Point(7, 99)
        Me.chkKontenKasse.Name = "chkKontenKasse"
        Me.chkKontenKasse.Size = New System.Drawing.Size(141, 20)
        Me.chkKontenKasse.TabIndex = 41
        Me.chkKontenKasse.Text = "Kasse und Konten"
        Me.chkKontenKasse.UseVisualStyleBackColor = True
        '
        'chkAdressen
        '
        Me.chkAdressen.AutoSize = True
        Me.chkAdressen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdressen.Location = New System.Drawing.Point(7, 73)
        Me.chkAdressen.Name = "chkAdressen"
        Me.chkAdressen.Size = New System.Drawing.Size(85, 20)
        Me.chkAdressen.TabIndex = 40
        Me.chkAdressen.Text = "Adressen"
        Me.chkAdressen.UseVisualStyleBackColor = True
        '
        'chkStand
        '
        Me.chkStand.AutoSize = True
        Me.chkStand.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStand.Location = New System.Drawing.Point(398, 47)
        Me.chkStand.Name = "chkStand"
        Me.chkStand.Size = New System.Drawing.Size(100, 20)
        Me.chkStand.TabIndex = 39
        Me.chkStand.Text = "Standdaten"
        Me.chkStand.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(12, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(443, 75)
        Me.Button2.TabIndex = 48
        Me.Button2.Text = "Auslieferzustand herstellen"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtPflegevolk
        '
        Me.txtPflegevolk.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtPflegevolk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPflegevolk.Location = New System.Drawing.Point(8, 620)
        Me.txtPflegevolk.Mask = "00/00/0000"
        Me.txtPflegevolk.Name = "txtPflegevolk"
        Me.txtPflegevolk.Size = New System.Drawing.Size(93, 22)
        Me.txtPflegevolk.TabIndex = 215
        Me.txtPflegevolk.ValidatingType = GetType(Date)
        '
        'txtUmlarven
        '
        Me.txtUmlarven.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtUmlarven.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUmlarven.Location = New System.Drawing.Point(8, 647)
        Me.txtUmlarven.Mask = "00/00/0000"
        Me.txtUmlarven.Name = "txtUmlarven"
        Me.txtUmlarven.Size = New System.Drawing.Size(93, 22)
        Me.txtUmlarven.TabIndex = 216
        Me.txtUmlarven.ValidatingType = GetType(Date)
        '
        'txtAnnahmekontrolle
        '
        Me.txtAnnahmekontrolle.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtAnnahmekontrolle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnnahmekontrolle.Location = New System.Drawing.Point(8, 674)
        Me.txtAnnahmekontrolle.Mask = "00/00/0000"
        Me.txtAnnahmekontrolle.Name = "txtAnnahmekontrolle"
        Me.txtAnnahmekontrolle.Size = New System.Drawing.Size(93, 22)
        Me.txtAnnahmekontrolle.TabIndex = 217
        Me.txtAnnahmekontrolle.ValidatingType = GetType(Date)
        '
        'txtUmhängen
        '
        Me.txtUmhängen.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtUmhängen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUmhängen.Location = New System.Drawing.Point(8, 701)
        Me.txtUmhängen.Mask = "00/00/0000"
        Me.txtUmhängen.Name = "txtUmhängen"
        Me.txtUmhängen.Size = New System.Drawing.Size(93, 22)
        Me.txtUmhängen.TabIndex = 218
        Me.txtUmhängen.ValidatingType = GetType(Date)
        '
        'txtKäfigen6
        '
        Me.txtKäfigen6.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtKäfigen6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKäfigen6.Location = New System.Drawing.Point(8, 728)
        Me.txtKäfigen6.Mask = "00/00/0000"
        Me.txtKäfigen6.Name = "txtKäfigen6"
        Me.txtKäfigen6.Size = New System.Drawing.Size(93, 22)
        Me.txtKäfigen6.TabIndex = 219
        Me.txtKäfigen6.ValidatingType = GetType(Date)
        '
        'txtKäfigen12
        '
        Me.txtKäfigen12.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtKäfigen12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKäfigen12.Location = New System.Drawing.Point(8, 755)
        Me.txtKäfigen12.Mask = "00/00/0000"
        Me.txtKäfigen12.Name = "txtKäfigen12"
        Me.txtKäfigen12.Size = New System.Drawing.Size(93, 22)
        Me.txtKäfigen12.TabIndex = 220
        Me.txtKäfigen12.ValidatingType = GetType(Date)
        '
        'txtSchlupf
        '
        Me.txtSchlupf.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtSchlupf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchlupf.Location = New System.Drawing.Point(8, 782)
        Me.txtSchlupf.Mask = "00/00/0000"
        Me.txtSchlupf.Name = "txtSchlupf"
        Me.txtSchlupf.Size = New System.Drawing.Size(93, 22)
        Me.txtSchlupf.TabIndex = 221
        Me.txtSchlupf.ValidatingType = GetType(Date)
        '
        'txtVölkchen
        '
        Me.txtVölkchen.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtVölkchen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVölkchen.Location = New System.Drawing.Point(8, 809)
        Me.txtVölkchen.Mask = "00/00/0000"
        Me.txtVölkchen.Name = "txtVölkchen"
        Me.txtVölkchen.Size = New System.Drawing.Size(93, 22)
        Me.txtVölkchen.TabIndex = 222
        Me.txtVölkchen.ValidatingType = GetType(Date)
        '
        'txtZurBelegstelle
        '
        Me.txtZurBelegstelle.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtZurBelegstelle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZurBelegstelle.Location = New System.Drawing.Point(8, 836)
        Me.txtZurBelegstelle.Mask = "00/00/0000"
        Me.txtZurBelegstelle.Name = "txtZurBelegstelle"
        Me.txtZurBelegstelle.Size = New System.Drawing.Size(93, 22)
        Me.txtZurBelegstelle.TabIndex = 223
        Me.txtZurBelegstelle.ValidatingType = GetType(Date)
        '
        'txtVonBelegstelle
        '
        Me.txtVonBelegstelle.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtVonBelegstelle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVonBelegstelle.Location = New System.Drawing.Point(8, 863)
        Me.txtVonBelegstelle.Mask = "00/00/0000"
        Me.txtVonBelegstelle.Name = "txtVonBelegstelle"
        Me.txtVonBelegstelle.Size = New System.Drawing.Size(93, 22)
        Me.txtVonBelegstelle.TabIndex = 224
        Me.txtVonBelegstelle.ValidatingType = GetType(Date)
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Location = New System.Drawing.Point(8, 570)
        Me.txtSerie.MaxLength = 15
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(93, 22)
        Me.txtSerie.TabIndex = 226
        '
        'txtJahrSerie
        '
        Me.txtJahrSerie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahrSerie.Location = New System.Drawing.Point(35, 594)
        Me.txtJahrSerie.Mask = "0000"
        Me.txtJahrSerie.Name = "txtJahrSerie"
        Me.txtJahrSerie.Size = New System.Drawing.Size(66, 22)
        Me.txtJahrSerie.TabIndex = 225
        '
        'txtBeginntag
        '
        Me.txtBeginntag.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtBeginntag.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeginntag.Location = New System.Drawing.Point(183, 755)
        Me.txtBeginntag.Mask = "00/00/0000"
        Me.txtBeginntag.Name = "txtBeginntag"
        Me.txtBeginntag.Size = New System.Drawing.Size(93, 22)
        Me.txtBeginntag.TabIndex = 227
        Me.txtBeginntag.ValidatingType = GetType(Date)
        '
        'frmDatenbankLoeschen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 237)
        Me.Controls.Add(Me.txtBeginntag)
        Me.Controls.Add(Me.txtPflegevolk)
        Me.Controls.Add(Me.txtUmlarven)
        Me.Controls.Add(Me.txtAnnahmekontrolle)
        Me.Controls.Add(Me.txtUmhängen)
        Me.Controls.Add(Me.txtKäfigen6)
        Me.Controls.Add(Me.txtKäfigen12)
        Me.Controls.Add(Me.txtSchlupf)
        Me.Controls.Add(Me.txtVölkchen)
        Me.Controls.Add(Me.txtZurBelegstelle)
        Me.Controls.Add(Me.txtVonBelegstelle)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.txtJahrSerie)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PBar)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(930, 275)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(930, 275)
        Me.Name = "frmDatenbankLoeschen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datenbank löschen"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVolki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceZucht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceImker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceIMKERDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceImker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceKönigin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSourceStockwerte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceTexte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAnpaarung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZwerg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BindingSourceStand As System.Windows.Forms.BindingSource
    Friend WithEvents BSVolki As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceVölker As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BindingSourceZucht As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceCounter As System.Windows.Forms.BindingSource
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BindingSourceImker As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceIMKERDB As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceImker2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceKönigin As System.Windows.Forms.BindingSource
    Friend WithEvents PBar As System.Windows.Forms.ProgressBar
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkArtikel As System.Windows.Forms.CheckBox
    Friend WithEvents chkWetter As System.Windows.Forms.CheckBox
    Friend WithEvents chkSchleuderungen As System.Windows.Forms.CheckBox
    Friend WithEvents chkAbfüllungen As System.Windows.Forms.CheckBox
    Friend WithEvents chkImkerdaten As System.Windows.Forms.CheckBox
    Friend WithEvents chkInventar As System.Windows.Forms.CheckBox
    Friend WithEvents chkStockkarten As System.Windows.Forms.CheckBox
    Friend WithEvents chkKontenKasse As System.Windows.Forms.CheckBox
    Friend WithEvents chkAdressen As System.Windows.Forms.CheckBox
    Friend WithEvents chkStand As System.Windows.Forms.CheckBox
    Friend WithEvents radioAlle As System.Windows.Forms.RadioButton
    Friend WithEvents radioEinzelne As System.Windows.Forms.RadioButton
    Friend WithEvents BindingSourceStockwerte As System.Windows.Forms.BindingSource
    Friend WithEvents chkFahrzeuge As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BindingSourceTexte As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceParameter As System.Windows.Forms.BindingSource
    Friend WithEvents txtPflegevolk As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtUmlarven As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtAnnahmekontrolle As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtUmhängen As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtKäfigen6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtKäfigen12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSchlupf As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtVölkchen As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtZurBelegstelle As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtVonBelegstelle As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents txtJahrSerie As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtBeginntag As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BindingSourceAnpaarung As System.Windows.Forms.BindingSource
    Friend WithEvents BSZwerg As System.Windows.Forms.BindingSource
End Class
