Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grbTipoSbalzo = New System.Windows.Forms.GroupBox()
        Me.rdbCornicione = New System.Windows.Forms.RadioButton()
        Me.rdbBalcone = New System.Windows.Forms.RadioButton()
        Me.pctFigura = New System.Windows.Forms.PictureBox()
        Me.pctSezione = New System.Windows.Forms.PictureBox()
        Me.grbNeve = New System.Windows.Forms.GroupBox()
        Me.txbAccumulo = New System.Windows.Forms.TextBox()
        Me.lblAccumulo = New System.Windows.Forms.Label()
        Me.cmbAnni = New System.Windows.Forms.ComboBox()
        Me.cmbEsposizione = New System.Windows.Forms.ComboBox()
        Me.lblAnni = New System.Windows.Forms.Label()
        Me.lblEsposizione = New System.Windows.Forms.Label()
        Me.txbAltitudine = New System.Windows.Forms.TextBox()
        Me.lblAltitudine = New System.Windows.Forms.Label()
        Me.lblProvincia = New System.Windows.Forms.Label()
        Me.cmbProvincia = New System.Windows.Forms.ComboBox()
        Me.gpbDatiGenerali = New System.Windows.Forms.GroupBox()
        Me.chbDati = New System.Windows.Forms.CheckBox()
        Me.txbOggetto = New System.Windows.Forms.TextBox()
        Me.txbCommittente = New System.Windows.Forms.TextBox()
        Me.txbComune = New System.Windows.Forms.TextBox()
        Me.lblOggetto = New System.Windows.Forms.Label()
        Me.lblCommittente = New System.Windows.Forms.Label()
        Me.lblComune = New System.Windows.Forms.Label()
        Me.grbGeometria = New System.Windows.Forms.GroupBox()
        Me.numLuce = New System.Windows.Forms.NumericUpDown()
        Me.lblLuce = New System.Windows.Forms.Label()
        Me.numInclinazione = New System.Windows.Forms.NumericUpDown()
        Me.lblInclinazione = New System.Windows.Forms.Label()
        Me.tltAiuto = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblCopriferro = New System.Windows.Forms.Label()
        Me.bttCopriferro = New System.Windows.Forms.Button()
        Me.bttAltezza = New System.Windows.Forms.Button()
        Me.txbGml = New System.Windows.Forms.TextBox()
        Me.lblQn = New System.Windows.Forms.Label()
        Me.lblQk = New System.Windows.Forms.Label()
        Me.lblG = New System.Windows.Forms.Label()
        Me.txbQkml = New System.Windows.Forms.TextBox()
        Me.txbQnml = New System.Windows.Forms.TextBox()
        Me.txbVSLURd = New System.Windows.Forms.TextBox()
        Me.txbMSLURd = New System.Windows.Forms.TextBox()
        Me.lblRd = New System.Windows.Forms.Label()
        Me.lblEd = New System.Windows.Forms.Label()
        Me.txbLambdaRd = New System.Windows.Forms.TextBox()
        Me.lblQnml = New System.Windows.Forms.Label()
        Me.lblQkml = New System.Windows.Forms.Label()
        Me.lblGml = New System.Windows.Forms.Label()
        Me.lblLambdaRd = New System.Windows.Forms.Label()
        Me.lblVRd = New System.Windows.Forms.Label()
        Me.lblMRd = New System.Windows.Forms.Label()
        Me.bttTensioniAcciaiof = New System.Windows.Forms.Button()
        Me.bttTensioniAcciaioqp = New System.Windows.Forms.Button()
        Me.lblVSLU = New System.Windows.Forms.Label()
        Me.lblMSLU = New System.Windows.Forms.Label()
        Me.grbSezione = New System.Windows.Forms.GroupBox()
        Me.numCopriferro = New System.Windows.Forms.NumericUpDown()
        Me.numInterasse = New System.Windows.Forms.NumericUpDown()
        Me.lblInterasse = New System.Windows.Forms.Label()
        Me.numDiametro = New System.Windows.Forms.NumericUpDown()
        Me.lblDiametro = New System.Windows.Forms.Label()
        Me.numAltezza = New System.Windows.Forms.NumericUpDown()
        Me.lblAltezza = New System.Windows.Forms.Label()
        Me.gpBMateriali = New System.Windows.Forms.GroupBox()
        Me.cmbAmbiente = New System.Windows.Forms.ComboBox()
        Me.lblAmbiente = New System.Windows.Forms.Label()
        Me.cmbAcciaio = New System.Windows.Forms.ComboBox()
        Me.lblAcciaio = New System.Windows.Forms.Label()
        Me.cmbCalcestruzzo = New System.Windows.Forms.ComboBox()
        Me.lblCalcestruzzo = New System.Windows.Forms.Label()
        Me.gpbCarichi = New System.Windows.Forms.GroupBox()
        Me.cmbVariabile = New System.Windows.Forms.ComboBox()
        Me.lblVariabile = New System.Windows.Forms.Label()
        Me.txbPermanente = New System.Windows.Forms.TextBox()
        Me.txbParapetto = New System.Windows.Forms.TextBox()
        Me.lblParapetto = New System.Windows.Forms.Label()
        Me.lblPermanente = New System.Windows.Forms.Label()
        Me.grbSchemaCarichi = New System.Windows.Forms.GroupBox()
        Me.txbQnmq = New System.Windows.Forms.TextBox()
        Me.lblQnmq = New System.Windows.Forms.Label()
        Me.txbQkmq = New System.Windows.Forms.TextBox()
        Me.txbGmq = New System.Windows.Forms.TextBox()
        Me.lblQkmq = New System.Windows.Forms.Label()
        Me.lblGmq = New System.Windows.Forms.Label()
        Me.bttCalcola = New System.Windows.Forms.Button()
        Me.bttStampa = New System.Windows.Forms.Button()
        Me.gpbVerifiche = New System.Windows.Forms.GroupBox()
        Me.txbTensioneAcciaiorRd = New System.Windows.Forms.TextBox()
        Me.txbTensioneAcciaiorEd = New System.Windows.Forms.TextBox()
        Me.lblTensioneAcciaiorRd = New System.Windows.Forms.Label()
        Me.lblTensioneAcciaiorEd = New System.Windows.Forms.Label()
        Me.lblTensioneAcciaior = New System.Windows.Forms.Label()
        Me.txbTensioneClsqpRd = New System.Windows.Forms.TextBox()
        Me.txbTensioneClsqpEd = New System.Windows.Forms.TextBox()
        Me.lblTensioneClsqpRd = New System.Windows.Forms.Label()
        Me.lblTensioneClsqpEd = New System.Windows.Forms.Label()
        Me.lblTensioneClsqp = New System.Windows.Forms.Label()
        Me.txbTensioneClsrRd = New System.Windows.Forms.TextBox()
        Me.txbTensioneClsrEd = New System.Windows.Forms.TextBox()
        Me.lblTensioneClsrRd = New System.Windows.Forms.Label()
        Me.lblTensioneClsrEd = New System.Windows.Forms.Label()
        Me.lblTensioneClsr = New System.Windows.Forms.Label()
        Me.txbFessureqpRd = New System.Windows.Forms.TextBox()
        Me.txbFessureqpEd = New System.Windows.Forms.TextBox()
        Me.lblFessureqpRd = New System.Windows.Forms.Label()
        Me.lblFessureqpEd = New System.Windows.Forms.Label()
        Me.lblFessureqp = New System.Windows.Forms.Label()
        Me.txbFessurefRd = New System.Windows.Forms.TextBox()
        Me.txbFessurefEd = New System.Windows.Forms.TextBox()
        Me.lblFessurefRd = New System.Windows.Forms.Label()
        Me.lblFessurefEd = New System.Windows.Forms.Label()
        Me.lblFessuref = New System.Windows.Forms.Label()
        Me.txbLambdaEd = New System.Windows.Forms.TextBox()
        Me.lblLambdaEd = New System.Windows.Forms.Label()
        Me.lblSnellezza = New System.Windows.Forms.Label()
        Me.txbVSLUEd = New System.Windows.Forms.TextBox()
        Me.lblVEd = New System.Windows.Forms.Label()
        Me.txbMSLUEd = New System.Windows.Forms.TextBox()
        Me.lblMEd = New System.Windows.Forms.Label()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.txbTensioneAcciaiof = New System.Windows.Forms.TextBox()
        Me.lblTensioneAcciaiof = New System.Windows.Forms.Label()
        Me.txbTensioneAcciaioqp = New System.Windows.Forms.TextBox()
        Me.lblTensioneAcciaioqp = New System.Windows.Forms.Label()
        Me.bttInformazioni = New System.Windows.Forms.Button()
        Me.grbTipoSbalzo.SuspendLayout()
        CType(Me.pctFigura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctSezione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbNeve.SuspendLayout()
        Me.gpbDatiGenerali.SuspendLayout()
        Me.grbGeometria.SuspendLayout()
        CType(Me.numLuce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInclinazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSezione.SuspendLayout()
        CType(Me.numCopriferro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInterasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDiametro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAltezza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpBMateriali.SuspendLayout()
        Me.gpbCarichi.SuspendLayout()
        Me.grbSchemaCarichi.SuspendLayout()
        Me.gpbVerifiche.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbTipoSbalzo
        '
        Me.grbTipoSbalzo.Controls.Add(Me.rdbCornicione)
        Me.grbTipoSbalzo.Controls.Add(Me.rdbBalcone)
        Me.grbTipoSbalzo.Location = New System.Drawing.Point(12, 12)
        Me.grbTipoSbalzo.Name = "grbTipoSbalzo"
        Me.grbTipoSbalzo.Size = New System.Drawing.Size(168, 79)
        Me.grbTipoSbalzo.TabIndex = 0
        Me.grbTipoSbalzo.TabStop = False
        Me.grbTipoSbalzo.Text = "Tipologia di Sbalzo"
        '
        'rdbCornicione
        '
        Me.rdbCornicione.AutoSize = True
        Me.rdbCornicione.Location = New System.Drawing.Point(38, 48)
        Me.rdbCornicione.Name = "rdbCornicione"
        Me.rdbCornicione.Size = New System.Drawing.Size(96, 21)
        Me.rdbCornicione.TabIndex = 1
        Me.rdbCornicione.TabStop = True
        Me.rdbCornicione.Text = "Cornicione"
        Me.rdbCornicione.UseVisualStyleBackColor = True
        '
        'rdbBalcone
        '
        Me.rdbBalcone.AutoSize = True
        Me.rdbBalcone.Location = New System.Drawing.Point(38, 21)
        Me.rdbBalcone.Name = "rdbBalcone"
        Me.rdbBalcone.Size = New System.Drawing.Size(80, 21)
        Me.rdbBalcone.TabIndex = 0
        Me.rdbBalcone.TabStop = True
        Me.rdbBalcone.Text = "Balcone"
        Me.rdbBalcone.UseVisualStyleBackColor = True
        '
        'pctFigura
        '
        Me.pctFigura.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pctFigura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctFigura.Location = New System.Drawing.Point(200, 21)
        Me.pctFigura.Name = "pctFigura"
        Me.pctFigura.Size = New System.Drawing.Size(370, 318)
        Me.pctFigura.TabIndex = 1
        Me.pctFigura.TabStop = False
        '
        'pctSezione
        '
        Me.pctSezione.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pctSezione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctSezione.Location = New System.Drawing.Point(605, 21)
        Me.pctSezione.Name = "pctSezione"
        Me.pctSezione.Size = New System.Drawing.Size(370, 318)
        Me.pctSezione.TabIndex = 2
        Me.pctSezione.TabStop = False
        '
        'grbNeve
        '
        Me.grbNeve.Controls.Add(Me.txbAccumulo)
        Me.grbNeve.Controls.Add(Me.lblAccumulo)
        Me.grbNeve.Controls.Add(Me.cmbAnni)
        Me.grbNeve.Controls.Add(Me.cmbEsposizione)
        Me.grbNeve.Controls.Add(Me.lblAnni)
        Me.grbNeve.Controls.Add(Me.lblEsposizione)
        Me.grbNeve.Controls.Add(Me.txbAltitudine)
        Me.grbNeve.Controls.Add(Me.lblAltitudine)
        Me.grbNeve.Controls.Add(Me.lblProvincia)
        Me.grbNeve.Controls.Add(Me.cmbProvincia)
        Me.grbNeve.Location = New System.Drawing.Point(12, 439)
        Me.grbNeve.Name = "grbNeve"
        Me.grbNeve.Size = New System.Drawing.Size(168, 272)
        Me.grbNeve.TabIndex = 3
        Me.grbNeve.TabStop = False
        Me.grbNeve.Text = "Carico Neve"
        '
        'txbAccumulo
        '
        Me.txbAccumulo.Location = New System.Drawing.Point(17, 238)
        Me.txbAccumulo.Name = "txbAccumulo"
        Me.txbAccumulo.Size = New System.Drawing.Size(133, 22)
        Me.txbAccumulo.TabIndex = 12
        Me.txbAccumulo.Text = "0,00"
        '
        'lblAccumulo
        '
        Me.lblAccumulo.AutoSize = True
        Me.lblAccumulo.Location = New System.Drawing.Point(6, 219)
        Me.lblAccumulo.Name = "lblAccumulo"
        Me.lblAccumulo.Size = New System.Drawing.Size(156, 17)
        Me.lblAccumulo.TabIndex = 11
        Me.lblAccumulo.Tag = ""
        Me.lblAccumulo.Text = "Accumulo neve [kN/mq]"
        Me.tltAiuto.SetToolTip(Me.lblAccumulo, "Carico dovuto all'accumulo di neve" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in eccedenza rispetto al carico standard")
        '
        'cmbAnni
        '
        Me.cmbAnni.FormattingEnabled = True
        Me.cmbAnni.Items.AddRange(New Object() {"35", "50", "70", "75", "100", "150", "200"})
        Me.cmbAnni.Location = New System.Drawing.Point(17, 188)
        Me.cmbAnni.Name = "cmbAnni"
        Me.cmbAnni.Size = New System.Drawing.Size(134, 24)
        Me.cmbAnni.TabIndex = 10
        Me.tltAiuto.SetToolTip(Me.cmbAnni, "Carico neve riferito al periodo di ritorno specificato" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mediante correzione proposta dal punto C.6.9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "della Circolare Ministero LL.PP. 4 luglio 1996, n. 156")
        '
        'cmbEsposizione
        '
        Me.cmbEsposizione.FormattingEnabled = True
        Me.cmbEsposizione.Items.AddRange(New Object() {"Battuta", "Normale", "Riparata"})
        Me.cmbEsposizione.Location = New System.Drawing.Point(17, 137)
        Me.cmbEsposizione.Name = "cmbEsposizione"
        Me.cmbEsposizione.Size = New System.Drawing.Size(134, 24)
        Me.cmbEsposizione.Sorted = True
        Me.cmbEsposizione.TabIndex = 9
        '
        'lblAnni
        '
        Me.lblAnni.AutoSize = True
        Me.lblAnni.Location = New System.Drawing.Point(6, 169)
        Me.lblAnni.Name = "lblAnni"
        Me.lblAnni.Size = New System.Drawing.Size(157, 17)
        Me.lblAnni.TabIndex = 7
        Me.lblAnni.Text = "Vita di riferimento [anni]"
        '
        'lblEsposizione
        '
        Me.lblEsposizione.AutoSize = True
        Me.lblEsposizione.Location = New System.Drawing.Point(17, 118)
        Me.lblEsposizione.Name = "lblEsposizione"
        Me.lblEsposizione.Size = New System.Drawing.Size(133, 17)
        Me.lblEsposizione.TabIndex = 5
        Me.lblEsposizione.Text = "Esposizione ai venti"
        '
        'txbAltitudine
        '
        Me.txbAltitudine.Location = New System.Drawing.Point(17, 88)
        Me.txbAltitudine.Name = "txbAltitudine"
        Me.txbAltitudine.Size = New System.Drawing.Size(133, 22)
        Me.txbAltitudine.TabIndex = 4
        Me.txbAltitudine.Text = "200"
        '
        'lblAltitudine
        '
        Me.lblAltitudine.AutoSize = True
        Me.lblAltitudine.Location = New System.Drawing.Point(21, 69)
        Me.lblAltitudine.Name = "lblAltitudine"
        Me.lblAltitudine.Size = New System.Drawing.Size(126, 17)
        Me.lblAltitudine.TabIndex = 3
        Me.lblAltitudine.Text = "Altitudine [m s.l.m.]"
        '
        'lblProvincia
        '
        Me.lblProvincia.AutoSize = True
        Me.lblProvincia.Location = New System.Drawing.Point(50, 20)
        Me.lblProvincia.Name = "lblProvincia"
        Me.lblProvincia.Size = New System.Drawing.Size(66, 17)
        Me.lblProvincia.TabIndex = 2
        Me.lblProvincia.Text = "Provincia"
        '
        'cmbProvincia
        '
        Me.cmbProvincia.FormattingEnabled = True
        Me.cmbProvincia.Items.AddRange(New Object() {"Agrigento", "Alessandria", "Ancona", "Aosta", "Arezzo", "Ascoli Piceno", "Asti", "Avellino", "Bari", "Belluno", "Benevento", "Bergamo", "Biella", "Bologna", "Bolzano", "Brescia", "Brindisi", "Cagliari", "Caltanisetta", "Campobasso", "Carbonia-Iglesias", "Caserta", "Catania", "Catanzaro", "Chieti", "Como", "Cosenza", "Cremona", "Crotone", "Cuneo", "Enna", "Ferrara", "Firenze", "Foggia", "Forlì-Cesena", "Frosinone", "Genova", "Gorizia", "Grosseto", "Imperia", "Isernia", "L'Aquila", "La Spezia", "Latina", "Lecce", "Lecco", "Livorno", "Lodi", "Lucca", "Macerata", "Mantova", "Massa Carrara", "Matera", "Medio Campidano", "Messina", "Milano", "Modena", "Napoli", "Novara", "Nuoro", "Ogliastra", "Olbia Tempio", "Oristano", "Padova", "Palermo", "Parma", "Pavia", "Perugia", "Pesaro e Urbino", "Pescara", "Piacenza", "Pisa", "Pistoia", "Pordenone", "Potenza", "Prato", "Ragusa", "Ravenna", "Reggio Calabria", "Reggio Emilia", "Rieti", "Rimini", "Roma", "Rovigo", "Salerno", "Sassari", "Savona", "Siena", "Siracusa", "Sondrio", "Taranto", "Teramo", "Terni", "Torino", "Trapani", "Trento", "Treviso", "Trieste", "Udine", "Varese", "Venezia", "Verbania", "Vercelli", "Verona", "Vibo Valentia", "Vicenza", "Viterbo"})
        Me.cmbProvincia.Location = New System.Drawing.Point(17, 38)
        Me.cmbProvincia.Name = "cmbProvincia"
        Me.cmbProvincia.Size = New System.Drawing.Size(134, 24)
        Me.cmbProvincia.Sorted = True
        Me.cmbProvincia.TabIndex = 1
        '
        'gpbDatiGenerali
        '
        Me.gpbDatiGenerali.Controls.Add(Me.chbDati)
        Me.gpbDatiGenerali.Controls.Add(Me.txbOggetto)
        Me.gpbDatiGenerali.Controls.Add(Me.txbCommittente)
        Me.gpbDatiGenerali.Controls.Add(Me.txbComune)
        Me.gpbDatiGenerali.Controls.Add(Me.lblOggetto)
        Me.gpbDatiGenerali.Controls.Add(Me.lblCommittente)
        Me.gpbDatiGenerali.Controls.Add(Me.lblComune)
        Me.gpbDatiGenerali.Location = New System.Drawing.Point(12, 97)
        Me.gpbDatiGenerali.Name = "gpbDatiGenerali"
        Me.gpbDatiGenerali.Size = New System.Drawing.Size(168, 191)
        Me.gpbDatiGenerali.TabIndex = 4
        Me.gpbDatiGenerali.TabStop = False
        Me.gpbDatiGenerali.Text = "Dati Generali"
        '
        'chbDati
        '
        Me.chbDati.AutoSize = True
        Me.chbDati.Location = New System.Drawing.Point(12, 23)
        Me.chbDati.Name = "chbDati"
        Me.chbDati.Size = New System.Drawing.Size(108, 21)
        Me.chbDati.TabIndex = 8
        Me.chbDati.Text = "Inserisci dati"
        Me.chbDati.UseVisualStyleBackColor = True
        '
        'txbOggetto
        '
        Me.txbOggetto.Enabled = False
        Me.txbOggetto.Location = New System.Drawing.Point(11, 157)
        Me.txbOggetto.Name = "txbOggetto"
        Me.txbOggetto.Size = New System.Drawing.Size(138, 22)
        Me.txbOggetto.TabIndex = 7
        '
        'txbCommittente
        '
        Me.txbCommittente.Enabled = False
        Me.txbCommittente.Location = New System.Drawing.Point(11, 112)
        Me.txbCommittente.Name = "txbCommittente"
        Me.txbCommittente.Size = New System.Drawing.Size(138, 22)
        Me.txbCommittente.TabIndex = 6
        '
        'txbComune
        '
        Me.txbComune.Enabled = False
        Me.txbComune.Location = New System.Drawing.Point(12, 67)
        Me.txbComune.Name = "txbComune"
        Me.txbComune.Size = New System.Drawing.Size(138, 22)
        Me.txbComune.TabIndex = 5
        '
        'lblOggetto
        '
        Me.lblOggetto.AutoSize = True
        Me.lblOggetto.Location = New System.Drawing.Point(9, 137)
        Me.lblOggetto.Name = "lblOggetto"
        Me.lblOggetto.Size = New System.Drawing.Size(63, 17)
        Me.lblOggetto.TabIndex = 2
        Me.lblOggetto.Text = "Oggetto:"
        '
        'lblCommittente
        '
        Me.lblCommittente.AutoSize = True
        Me.lblCommittente.Location = New System.Drawing.Point(9, 92)
        Me.lblCommittente.Name = "lblCommittente"
        Me.lblCommittente.Size = New System.Drawing.Size(90, 17)
        Me.lblCommittente.TabIndex = 1
        Me.lblCommittente.Text = "Committente:"
        '
        'lblComune
        '
        Me.lblComune.AutoSize = True
        Me.lblComune.Location = New System.Drawing.Point(10, 47)
        Me.lblComune.Name = "lblComune"
        Me.lblComune.Size = New System.Drawing.Size(64, 17)
        Me.lblComune.TabIndex = 0
        Me.lblComune.Text = "Comune:"
        '
        'grbGeometria
        '
        Me.grbGeometria.Controls.Add(Me.numLuce)
        Me.grbGeometria.Controls.Add(Me.lblLuce)
        Me.grbGeometria.Controls.Add(Me.numInclinazione)
        Me.grbGeometria.Controls.Add(Me.lblInclinazione)
        Me.grbGeometria.Location = New System.Drawing.Point(200, 345)
        Me.grbGeometria.Name = "grbGeometria"
        Me.grbGeometria.Size = New System.Drawing.Size(370, 81)
        Me.grbGeometria.TabIndex = 5
        Me.grbGeometria.TabStop = False
        Me.grbGeometria.Text = "Dati Geometrici"
        '
        'numLuce
        '
        Me.numLuce.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numLuce.Location = New System.Drawing.Point(277, 51)
        Me.numLuce.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLuce.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numLuce.Name = "numLuce"
        Me.numLuce.Size = New System.Drawing.Size(51, 22)
        Me.numLuce.TabIndex = 3
        Me.numLuce.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblLuce
        '
        Me.lblLuce.AutoSize = True
        Me.lblLuce.Location = New System.Drawing.Point(24, 53)
        Me.lblLuce.Name = "lblLuce"
        Me.lblLuce.Size = New System.Drawing.Size(174, 17)
        Me.lblLuce.TabIndex = 2
        Me.lblLuce.Text = "Luce della sporgenza [cm]"
        '
        'numInclinazione
        '
        Me.numInclinazione.Location = New System.Drawing.Point(277, 22)
        Me.numInclinazione.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numInclinazione.Name = "numInclinazione"
        Me.numInclinazione.Size = New System.Drawing.Size(51, 22)
        Me.numInclinazione.TabIndex = 1
        '
        'lblInclinazione
        '
        Me.lblInclinazione.AutoSize = True
        Me.lblInclinazione.Location = New System.Drawing.Point(24, 24)
        Me.lblInclinazione.Name = "lblInclinazione"
        Me.lblInclinazione.Size = New System.Drawing.Size(233, 17)
        Me.lblInclinazione.TabIndex = 0
        Me.lblInclinazione.Text = "Inclinazione della sporgenza [° deg]"
        '
        'lblCopriferro
        '
        Me.lblCopriferro.AutoSize = True
        Me.lblCopriferro.Location = New System.Drawing.Point(24, 111)
        Me.lblCopriferro.Name = "lblCopriferro"
        Me.lblCopriferro.Size = New System.Drawing.Size(200, 17)
        Me.lblCopriferro.TabIndex = 6
        Me.lblCopriferro.Text = "Copriferro delle armature [mm]"
        Me.tltAiuto.SetToolTip(Me.lblCopriferro, "Valore di ricoprimento misurato dal filo esterno della barra")
        '
        'bttCopriferro
        '
        Me.bttCopriferro.Location = New System.Drawing.Point(334, 107)
        Me.bttCopriferro.Name = "bttCopriferro"
        Me.bttCopriferro.Size = New System.Drawing.Size(24, 24)
        Me.bttCopriferro.TabIndex = 8
        Me.bttCopriferro.Text = "C"
        Me.tltAiuto.SetToolTip(Me.bttCopriferro, "Calcola il copriferro minimo secondo il punto C4.1.6.1.3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "della Circolare C.S.LL.PP. del 02 febbraio 2009 n. 617")
        Me.bttCopriferro.UseVisualStyleBackColor = True
        '
        'bttAltezza
        '
        Me.bttAltezza.Location = New System.Drawing.Point(334, 25)
        Me.bttAltezza.Name = "bttAltezza"
        Me.bttAltezza.Size = New System.Drawing.Size(24, 24)
        Me.bttAltezza.TabIndex = 9
        Me.bttAltezza.Text = "C"
        Me.tltAiuto.SetToolTip(Me.bttAltezza, "Calcola l'altezza minima della sezione in accordo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al copriferro impostato ed all'interferro così" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "come richiesto al punto 8.2 dell'Eurocodice 2")
        Me.bttAltezza.UseVisualStyleBackColor = True
        '
        'txbGml
        '
        Me.txbGml.Enabled = False
        Me.txbGml.Location = New System.Drawing.Point(281, 21)
        Me.txbGml.Name = "txbGml"
        Me.txbGml.Size = New System.Drawing.Size(50, 22)
        Me.txbGml.TabIndex = 16
        Me.tltAiuto.SetToolTip(Me.txbGml, "Carico parapetto")
        '
        'lblQn
        '
        Me.lblQn.AutoSize = True
        Me.lblQn.Location = New System.Drawing.Point(16, 76)
        Me.lblQn.Name = "lblQn"
        Me.lblQn.Size = New System.Drawing.Size(86, 17)
        Me.lblQn.TabIndex = 12
        Me.lblQn.Text = "Variabile Qn"
        Me.tltAiuto.SetToolTip(Me.lblQn, "Azione variabile della neve")
        '
        'lblQk
        '
        Me.lblQk.AutoSize = True
        Me.lblQk.Location = New System.Drawing.Point(16, 50)
        Me.lblQk.Name = "lblQk"
        Me.lblQk.Size = New System.Drawing.Size(85, 17)
        Me.lblQk.TabIndex = 11
        Me.lblQk.Text = "Variabile Qk"
        Me.tltAiuto.SetToolTip(Me.lblQk, "Azione variabile dovuta all'affollamento")
        '
        'lblG
        '
        Me.lblG.AutoSize = True
        Me.lblG.Location = New System.Drawing.Point(16, 24)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(100, 17)
        Me.lblG.TabIndex = 1
        Me.lblG.Text = "Permanente G"
        Me.tltAiuto.SetToolTip(Me.lblG, "Carico peso proprio e portato")
        '
        'txbQkml
        '
        Me.txbQkml.Enabled = False
        Me.txbQkml.Location = New System.Drawing.Point(281, 47)
        Me.txbQkml.Name = "txbQkml"
        Me.txbQkml.Size = New System.Drawing.Size(50, 22)
        Me.txbQkml.TabIndex = 20
        Me.tltAiuto.SetToolTip(Me.txbQkml, "Carico orizzontale della spinta della folla per balconi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txbQnml
        '
        Me.txbQnml.Enabled = False
        Me.txbQnml.Location = New System.Drawing.Point(281, 73)
        Me.txbQnml.Name = "txbQnml"
        Me.txbQnml.Size = New System.Drawing.Size(50, 22)
        Me.txbQnml.TabIndex = 24
        Me.tltAiuto.SetToolTip(Me.txbQnml, "Carico verticale dell'accumulo neve per cornicioni")
        '
        'txbVSLURd
        '
        Me.txbVSLURd.Enabled = False
        Me.txbVSLURd.Location = New System.Drawing.Point(281, 59)
        Me.txbVSLURd.Name = "txbVSLURd"
        Me.txbVSLURd.Size = New System.Drawing.Size(50, 22)
        Me.txbVSLURd.TabIndex = 24
        Me.tltAiuto.SetToolTip(Me.txbVSLURd, "Resistenza nei confronti di sollecitazioni taglianti" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di elementi senza armature trasversali resistenti a taglio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(punto 4.1.2.1.3.1 D.M. 14 gennaio 2008) ")
        '
        'txbMSLURd
        '
        Me.txbMSLURd.Enabled = False
        Me.txbMSLURd.Location = New System.Drawing.Point(281, 33)
        Me.txbMSLURd.Name = "txbMSLURd"
        Me.txbMSLURd.Size = New System.Drawing.Size(50, 22)
        Me.txbMSLURd.TabIndex = 20
        Me.tltAiuto.SetToolTip(Me.txbMSLURd, "Momento resistente ultimo computato mediante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "legame rettango (stress block) per il calcestruzzo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e legame elastico-perfettamente plastico per l'acciaio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lblRd
        '
        Me.lblRd.AutoSize = True
        Me.lblRd.Location = New System.Drawing.Point(293, 13)
        Me.lblRd.Name = "lblRd"
        Me.lblRd.Size = New System.Drawing.Size(26, 17)
        Me.lblRd.TabIndex = 14
        Me.lblRd.Text = "Rd"
        Me.tltAiuto.SetToolTip(Me.lblRd, "Valore resistente")
        '
        'lblEd
        '
        Me.lblEd.AutoSize = True
        Me.lblEd.Location = New System.Drawing.Point(167, 13)
        Me.lblEd.Name = "lblEd"
        Me.lblEd.Size = New System.Drawing.Size(25, 17)
        Me.lblEd.TabIndex = 13
        Me.lblEd.Text = "Ed"
        Me.tltAiuto.SetToolTip(Me.lblEd, "Valore sollecitante")
        '
        'txbLambdaRd
        '
        Me.txbLambdaRd.Enabled = False
        Me.txbLambdaRd.Location = New System.Drawing.Point(281, 85)
        Me.txbLambdaRd.Name = "txbLambdaRd"
        Me.txbLambdaRd.Size = New System.Drawing.Size(50, 22)
        Me.txbLambdaRd.TabIndex = 29
        Me.tltAiuto.SetToolTip(Me.txbLambdaRd, "Snellezza limite ricavata dalla procedura semplificata" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in accordo al punto C4.1.13 e tab. C4.1.I della" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Circolare C.S.LL.PP. n. 617 del 2 febbraio 2009")
        '
        'lblQnml
        '
        Me.lblQnml.AutoSize = True
        Me.lblQnml.Location = New System.Drawing.Point(337, 76)
        Me.lblQnml.Name = "lblQnml"
        Me.lblQnml.Size = New System.Drawing.Size(40, 17)
        Me.lblQnml.TabIndex = 22
        Me.lblQnml.Text = "kN/m"
        Me.tltAiuto.SetToolTip(Me.lblQnml, "Carico verticale dell'accumulo neve per cornicioni")
        '
        'lblQkml
        '
        Me.lblQkml.AutoSize = True
        Me.lblQkml.Location = New System.Drawing.Point(337, 50)
        Me.lblQkml.Name = "lblQkml"
        Me.lblQkml.Size = New System.Drawing.Size(40, 17)
        Me.lblQkml.TabIndex = 18
        Me.lblQkml.Text = "kN/m"
        Me.tltAiuto.SetToolTip(Me.lblQkml, "Carico orizzontale della spinta della folla per balconi")
        '
        'lblGml
        '
        Me.lblGml.AutoSize = True
        Me.lblGml.Location = New System.Drawing.Point(337, 24)
        Me.lblGml.Name = "lblGml"
        Me.lblGml.Size = New System.Drawing.Size(40, 17)
        Me.lblGml.TabIndex = 14
        Me.lblGml.Text = "kN/m"
        Me.tltAiuto.SetToolTip(Me.lblGml, "Carico parapetto")
        '
        'lblLambdaRd
        '
        Me.lblLambdaRd.AutoSize = True
        Me.lblLambdaRd.Location = New System.Drawing.Point(337, 88)
        Me.lblLambdaRd.Name = "lblLambdaRd"
        Me.lblLambdaRd.Size = New System.Drawing.Size(38, 17)
        Me.lblLambdaRd.TabIndex = 27
        Me.lblLambdaRd.Text = "adim"
        Me.tltAiuto.SetToolTip(Me.lblLambdaRd, "Snellezza limite ricavata dalla procedura semplificata" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in accordo al punto C4.1.13 e tab. C4.1.I della" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Circolare C.S.LL.PP. n. 617 del 2 febbraio 2009")
        '
        'lblVRd
        '
        Me.lblVRd.AutoSize = True
        Me.lblVRd.Location = New System.Drawing.Point(337, 62)
        Me.lblVRd.Name = "lblVRd"
        Me.lblVRd.Size = New System.Drawing.Size(25, 17)
        Me.lblVRd.TabIndex = 22
        Me.lblVRd.Text = "kN"
        Me.tltAiuto.SetToolTip(Me.lblVRd, "Resistenza nei confronti di sollecitazioni taglianti" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di elementi senza armature trasversali resistenti a taglio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(punto 4.1.2.1.3.1 D.M. 14 gennaio 2008) ")
        '
        'lblMRd
        '
        Me.lblMRd.AutoSize = True
        Me.lblMRd.Location = New System.Drawing.Point(337, 36)
        Me.lblMRd.Name = "lblMRd"
        Me.lblMRd.Size = New System.Drawing.Size(36, 17)
        Me.lblMRd.TabIndex = 18
        Me.lblMRd.Text = "kNm"
        Me.tltAiuto.SetToolTip(Me.lblMRd, "Momento resistente ultimo computato mediante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "legame rettango (stress block) per il calcestruzzo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e legame elastico-perfettamente plastico per l'acciaio")
        '
        'bttTensioniAcciaiof
        '
        Me.bttTensioniAcciaiof.Enabled = False
        Me.bttTensioniAcciaiof.Location = New System.Drawing.Point(369, 111)
        Me.bttTensioniAcciaiof.Name = "bttTensioniAcciaiof"
        Me.bttTensioniAcciaiof.Size = New System.Drawing.Size(24, 24)
        Me.bttTensioniAcciaiof.TabIndex = 58
        Me.bttTensioniAcciaiof.Text = "C"
        Me.tltAiuto.SetToolTip(Me.bttTensioniAcciaiof, "Osserva la verifica a fessurazione indiretta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "attraverso la Tab. C4.1.II e la Tab. C4.1.III")
        Me.bttTensioniAcciaiof.UseVisualStyleBackColor = True
        '
        'bttTensioniAcciaioqp
        '
        Me.bttTensioniAcciaioqp.Enabled = False
        Me.bttTensioniAcciaioqp.Location = New System.Drawing.Point(369, 138)
        Me.bttTensioniAcciaioqp.Name = "bttTensioniAcciaioqp"
        Me.bttTensioniAcciaioqp.Size = New System.Drawing.Size(24, 24)
        Me.bttTensioniAcciaioqp.TabIndex = 59
        Me.bttTensioniAcciaioqp.Text = "C"
        Me.tltAiuto.SetToolTip(Me.bttTensioniAcciaioqp, "Osserva la verifica a fessurazione indiretta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "attraverso la Tab. C4.1.II e la Tab. C4.1.III")
        Me.bttTensioniAcciaioqp.UseVisualStyleBackColor = True
        '
        'lblVSLU
        '
        Me.lblVSLU.AutoSize = True
        Me.lblVSLU.Location = New System.Drawing.Point(16, 62)
        Me.lblVSLU.Name = "lblVSLU"
        Me.lblVSLU.Size = New System.Drawing.Size(78, 17)
        Me.lblVSLU.TabIndex = 12
        Me.lblVSLU.Text = "Taglio SLU"
        '
        'lblMSLU
        '
        Me.lblMSLU.AutoSize = True
        Me.lblMSLU.Location = New System.Drawing.Point(16, 36)
        Me.lblMSLU.Name = "lblMSLU"
        Me.lblMSLU.Size = New System.Drawing.Size(97, 17)
        Me.lblMSLU.TabIndex = 11
        Me.lblMSLU.Text = "Momento SLU"
        '
        'grbSezione
        '
        Me.grbSezione.Controls.Add(Me.bttAltezza)
        Me.grbSezione.Controls.Add(Me.bttCopriferro)
        Me.grbSezione.Controls.Add(Me.numCopriferro)
        Me.grbSezione.Controls.Add(Me.lblCopriferro)
        Me.grbSezione.Controls.Add(Me.numInterasse)
        Me.grbSezione.Controls.Add(Me.lblInterasse)
        Me.grbSezione.Controls.Add(Me.numDiametro)
        Me.grbSezione.Controls.Add(Me.lblDiametro)
        Me.grbSezione.Controls.Add(Me.numAltezza)
        Me.grbSezione.Controls.Add(Me.lblAltezza)
        Me.grbSezione.Location = New System.Drawing.Point(200, 439)
        Me.grbSezione.Name = "grbSezione"
        Me.grbSezione.Size = New System.Drawing.Size(370, 144)
        Me.grbSezione.TabIndex = 7
        Me.grbSezione.TabStop = False
        Me.grbSezione.Text = "Dati della Sezione"
        '
        'numCopriferro
        '
        Me.numCopriferro.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numCopriferro.Location = New System.Drawing.Point(277, 109)
        Me.numCopriferro.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.numCopriferro.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numCopriferro.Name = "numCopriferro"
        Me.numCopriferro.Size = New System.Drawing.Size(51, 22)
        Me.numCopriferro.TabIndex = 7
        Me.numCopriferro.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'numInterasse
        '
        Me.numInterasse.Location = New System.Drawing.Point(277, 81)
        Me.numInterasse.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.numInterasse.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numInterasse.Name = "numInterasse"
        Me.numInterasse.Size = New System.Drawing.Size(51, 22)
        Me.numInterasse.TabIndex = 5
        Me.numInterasse.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'lblInterasse
        '
        Me.lblInterasse.AutoSize = True
        Me.lblInterasse.Location = New System.Drawing.Point(24, 83)
        Me.lblInterasse.Name = "lblInterasse"
        Me.lblInterasse.Size = New System.Drawing.Size(191, 17)
        Me.lblInterasse.TabIndex = 4
        Me.lblInterasse.Text = "Interasse delle armature [cm]"
        '
        'numDiametro
        '
        Me.numDiametro.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDiametro.Location = New System.Drawing.Point(277, 53)
        Me.numDiametro.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numDiametro.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numDiametro.Name = "numDiametro"
        Me.numDiametro.Size = New System.Drawing.Size(51, 22)
        Me.numDiametro.TabIndex = 3
        Me.numDiametro.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'lblDiametro
        '
        Me.lblDiametro.AutoSize = True
        Me.lblDiametro.Location = New System.Drawing.Point(24, 55)
        Me.lblDiametro.Name = "lblDiametro"
        Me.lblDiametro.Size = New System.Drawing.Size(194, 17)
        Me.lblDiametro.TabIndex = 2
        Me.lblDiametro.Text = "Diametro delle armature [mm]"
        '
        'numAltezza
        '
        Me.numAltezza.Location = New System.Drawing.Point(277, 25)
        Me.numAltezza.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numAltezza.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numAltezza.Name = "numAltezza"
        Me.numAltezza.Size = New System.Drawing.Size(51, 22)
        Me.numAltezza.TabIndex = 1
        Me.numAltezza.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'lblAltezza
        '
        Me.lblAltezza.AutoSize = True
        Me.lblAltezza.Location = New System.Drawing.Point(24, 27)
        Me.lblAltezza.Name = "lblAltezza"
        Me.lblAltezza.Size = New System.Drawing.Size(171, 17)
        Me.lblAltezza.TabIndex = 0
        Me.lblAltezza.Text = "Altezza della sezione [cm]"
        '
        'gpBMateriali
        '
        Me.gpBMateriali.Controls.Add(Me.cmbAmbiente)
        Me.gpBMateriali.Controls.Add(Me.lblAmbiente)
        Me.gpBMateriali.Controls.Add(Me.cmbAcciaio)
        Me.gpBMateriali.Controls.Add(Me.lblAcciaio)
        Me.gpBMateriali.Controls.Add(Me.cmbCalcestruzzo)
        Me.gpBMateriali.Controls.Add(Me.lblCalcestruzzo)
        Me.gpBMateriali.Location = New System.Drawing.Point(12, 294)
        Me.gpBMateriali.Name = "gpBMateriali"
        Me.gpBMateriali.Size = New System.Drawing.Size(168, 139)
        Me.gpBMateriali.TabIndex = 8
        Me.gpBMateriali.TabStop = False
        Me.gpBMateriali.Text = "Tipologia dei Materiali"
        '
        'cmbAmbiente
        '
        Me.cmbAmbiente.FormattingEnabled = True
        Me.cmbAmbiente.Items.AddRange(New Object() {"Ordinario", "Aggressivo", "Molto aggressivo"})
        Me.cmbAmbiente.Location = New System.Drawing.Point(17, 106)
        Me.cmbAmbiente.Name = "cmbAmbiente"
        Me.cmbAmbiente.Size = New System.Drawing.Size(134, 24)
        Me.cmbAmbiente.TabIndex = 12
        '
        'lblAmbiente
        '
        Me.lblAmbiente.AutoSize = True
        Me.lblAmbiente.Location = New System.Drawing.Point(49, 86)
        Me.lblAmbiente.Name = "lblAmbiente"
        Me.lblAmbiente.Size = New System.Drawing.Size(67, 17)
        Me.lblAmbiente.TabIndex = 11
        Me.lblAmbiente.Text = "Ambiente"
        '
        'cmbAcciaio
        '
        Me.cmbAcciaio.FormattingEnabled = True
        Me.cmbAcciaio.Items.AddRange(New Object() {"B450A", "B450C"})
        Me.cmbAcciaio.Location = New System.Drawing.Point(76, 56)
        Me.cmbAcciaio.Name = "cmbAcciaio"
        Me.cmbAcciaio.Size = New System.Drawing.Size(74, 24)
        Me.cmbAcciaio.Sorted = True
        Me.cmbAcciaio.TabIndex = 10
        '
        'lblAcciaio
        '
        Me.lblAcciaio.AutoSize = True
        Me.lblAcciaio.Location = New System.Drawing.Point(17, 59)
        Me.lblAcciaio.Name = "lblAcciaio"
        Me.lblAcciaio.Size = New System.Drawing.Size(53, 17)
        Me.lblAcciaio.TabIndex = 9
        Me.lblAcciaio.Text = "Acciaio"
        '
        'cmbCalcestruzzo
        '
        Me.cmbCalcestruzzo.FormattingEnabled = True
        Me.cmbCalcestruzzo.Items.AddRange(New Object() {"C20/25", "C25/30", "C28/35", "C32/40", "C35/45", "C40/50", "C45/55"})
        Me.cmbCalcestruzzo.Location = New System.Drawing.Point(76, 26)
        Me.cmbCalcestruzzo.Name = "cmbCalcestruzzo"
        Me.cmbCalcestruzzo.Size = New System.Drawing.Size(75, 24)
        Me.cmbCalcestruzzo.Sorted = True
        Me.cmbCalcestruzzo.TabIndex = 8
        '
        'lblCalcestruzzo
        '
        Me.lblCalcestruzzo.AutoSize = True
        Me.lblCalcestruzzo.Location = New System.Drawing.Point(21, 29)
        Me.lblCalcestruzzo.Name = "lblCalcestruzzo"
        Me.lblCalcestruzzo.Size = New System.Drawing.Size(27, 17)
        Me.lblCalcestruzzo.TabIndex = 0
        Me.lblCalcestruzzo.Text = "Cls"
        '
        'gpbCarichi
        '
        Me.gpbCarichi.Controls.Add(Me.cmbVariabile)
        Me.gpbCarichi.Controls.Add(Me.lblVariabile)
        Me.gpbCarichi.Controls.Add(Me.txbPermanente)
        Me.gpbCarichi.Controls.Add(Me.txbParapetto)
        Me.gpbCarichi.Controls.Add(Me.lblParapetto)
        Me.gpbCarichi.Controls.Add(Me.lblPermanente)
        Me.gpbCarichi.Location = New System.Drawing.Point(200, 595)
        Me.gpbCarichi.Name = "gpbCarichi"
        Me.gpbCarichi.Size = New System.Drawing.Size(370, 116)
        Me.gpbCarichi.TabIndex = 9
        Me.gpbCarichi.TabStop = False
        Me.gpbCarichi.Text = "Carichi Permanenti e Variabili"
        '
        'cmbVariabile
        '
        Me.cmbVariabile.FormattingEnabled = True
        Me.cmbVariabile.Items.AddRange(New Object() {"Residenziale", "Uffici", "Affollamento", "Commerciale", "Coperture"})
        Me.cmbVariabile.Location = New System.Drawing.Point(217, 78)
        Me.cmbVariabile.Name = "cmbVariabile"
        Me.cmbVariabile.Size = New System.Drawing.Size(111, 24)
        Me.cmbVariabile.TabIndex = 16
        '
        'lblVariabile
        '
        Me.lblVariabile.AutoSize = True
        Me.lblVariabile.Location = New System.Drawing.Point(24, 81)
        Me.lblVariabile.Name = "lblVariabile"
        Me.lblVariabile.Size = New System.Drawing.Size(187, 17)
        Me.lblVariabile.TabIndex = 15
        Me.lblVariabile.Text = "Categoria di azione variabile"
        '
        'txbPermanente
        '
        Me.txbPermanente.Location = New System.Drawing.Point(277, 21)
        Me.txbPermanente.Name = "txbPermanente"
        Me.txbPermanente.Size = New System.Drawing.Size(51, 22)
        Me.txbPermanente.TabIndex = 14
        Me.txbPermanente.Text = "1,00"
        '
        'txbParapetto
        '
        Me.txbParapetto.Location = New System.Drawing.Point(277, 50)
        Me.txbParapetto.Name = "txbParapetto"
        Me.txbParapetto.Size = New System.Drawing.Size(51, 22)
        Me.txbParapetto.TabIndex = 13
        Me.txbParapetto.Text = "0,20"
        '
        'lblParapetto
        '
        Me.lblParapetto.AutoSize = True
        Me.lblParapetto.Location = New System.Drawing.Point(24, 53)
        Me.lblParapetto.Name = "lblParapetto"
        Me.lblParapetto.Size = New System.Drawing.Size(237, 17)
        Me.lblParapetto.TabIndex = 2
        Me.lblParapetto.Text = "Carico permanente parapetto [kN/m]"
        '
        'lblPermanente
        '
        Me.lblPermanente.AutoSize = True
        Me.lblPermanente.Location = New System.Drawing.Point(24, 24)
        Me.lblPermanente.Name = "lblPermanente"
        Me.lblPermanente.Size = New System.Drawing.Size(229, 17)
        Me.lblPermanente.TabIndex = 0
        Me.lblPermanente.Text = "Carico permanente portato [kN/mq]"
        '
        'grbSchemaCarichi
        '
        Me.grbSchemaCarichi.Controls.Add(Me.txbQnml)
        Me.grbSchemaCarichi.Controls.Add(Me.txbQkml)
        Me.grbSchemaCarichi.Controls.Add(Me.txbQnmq)
        Me.grbSchemaCarichi.Controls.Add(Me.lblQnml)
        Me.grbSchemaCarichi.Controls.Add(Me.txbGml)
        Me.grbSchemaCarichi.Controls.Add(Me.lblQnmq)
        Me.grbSchemaCarichi.Controls.Add(Me.txbQkmq)
        Me.grbSchemaCarichi.Controls.Add(Me.lblQkml)
        Me.grbSchemaCarichi.Controls.Add(Me.txbGmq)
        Me.grbSchemaCarichi.Controls.Add(Me.lblQkmq)
        Me.grbSchemaCarichi.Controls.Add(Me.lblGml)
        Me.grbSchemaCarichi.Controls.Add(Me.lblGmq)
        Me.grbSchemaCarichi.Controls.Add(Me.lblQn)
        Me.grbSchemaCarichi.Controls.Add(Me.lblQk)
        Me.grbSchemaCarichi.Controls.Add(Me.lblG)
        Me.grbSchemaCarichi.Location = New System.Drawing.Point(576, 345)
        Me.grbSchemaCarichi.Name = "grbSchemaCarichi"
        Me.grbSchemaCarichi.Size = New System.Drawing.Size(399, 102)
        Me.grbSchemaCarichi.TabIndex = 10
        Me.grbSchemaCarichi.TabStop = False
        Me.grbSchemaCarichi.Text = "Schema dei Carichi Sollecitanti"
        '
        'txbQnmq
        '
        Me.txbQnmq.Enabled = False
        Me.txbQnmq.Location = New System.Drawing.Point(155, 73)
        Me.txbQnmq.Name = "txbQnmq"
        Me.txbQnmq.Size = New System.Drawing.Size(50, 22)
        Me.txbQnmq.TabIndex = 23
        '
        'lblQnmq
        '
        Me.lblQnmq.AutoSize = True
        Me.lblQnmq.Location = New System.Drawing.Point(211, 76)
        Me.lblQnmq.Name = "lblQnmq"
        Me.lblQnmq.Size = New System.Drawing.Size(48, 17)
        Me.lblQnmq.TabIndex = 21
        Me.lblQnmq.Text = "kN/mq"
        '
        'txbQkmq
        '
        Me.txbQkmq.Enabled = False
        Me.txbQkmq.Location = New System.Drawing.Point(155, 47)
        Me.txbQkmq.Name = "txbQkmq"
        Me.txbQkmq.Size = New System.Drawing.Size(50, 22)
        Me.txbQkmq.TabIndex = 19
        '
        'txbGmq
        '
        Me.txbGmq.Enabled = False
        Me.txbGmq.Location = New System.Drawing.Point(155, 21)
        Me.txbGmq.Name = "txbGmq"
        Me.txbGmq.Size = New System.Drawing.Size(50, 22)
        Me.txbGmq.TabIndex = 15
        '
        'lblQkmq
        '
        Me.lblQkmq.AutoSize = True
        Me.lblQkmq.Location = New System.Drawing.Point(211, 50)
        Me.lblQkmq.Name = "lblQkmq"
        Me.lblQkmq.Size = New System.Drawing.Size(48, 17)
        Me.lblQkmq.TabIndex = 17
        Me.lblQkmq.Text = "kN/mq"
        '
        'lblGmq
        '
        Me.lblGmq.AutoSize = True
        Me.lblGmq.Location = New System.Drawing.Point(211, 24)
        Me.lblGmq.Name = "lblGmq"
        Me.lblGmq.Size = New System.Drawing.Size(48, 17)
        Me.lblGmq.TabIndex = 13
        Me.lblGmq.Text = "kN/mq"
        '
        'bttCalcola
        '
        Me.bttCalcola.Location = New System.Drawing.Point(775, 33)
        Me.bttCalcola.Name = "bttCalcola"
        Me.bttCalcola.Size = New System.Drawing.Size(91, 38)
        Me.bttCalcola.TabIndex = 11
        Me.bttCalcola.Text = "Calcola"
        Me.bttCalcola.UseVisualStyleBackColor = True
        '
        'bttStampa
        '
        Me.bttStampa.Enabled = False
        Me.bttStampa.Location = New System.Drawing.Point(872, 33)
        Me.bttStampa.Name = "bttStampa"
        Me.bttStampa.Size = New System.Drawing.Size(91, 38)
        Me.bttStampa.TabIndex = 12
        Me.bttStampa.Text = "Stampa"
        Me.bttStampa.UseVisualStyleBackColor = True
        '
        'gpbVerifiche
        '
        Me.gpbVerifiche.Controls.Add(Me.bttTensioniAcciaioqp)
        Me.gpbVerifiche.Controls.Add(Me.bttTensioniAcciaiof)
        Me.gpbVerifiche.Controls.Add(Me.txbTensioneAcciaiorRd)
        Me.gpbVerifiche.Controls.Add(Me.txbTensioneAcciaiorEd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneAcciaiorRd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneAcciaiorEd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneAcciaior)
        Me.gpbVerifiche.Controls.Add(Me.txbTensioneClsqpRd)
        Me.gpbVerifiche.Controls.Add(Me.txbTensioneClsqpEd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneClsqpRd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneClsqpEd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneClsqp)
        Me.gpbVerifiche.Controls.Add(Me.txbTensioneClsrRd)
        Me.gpbVerifiche.Controls.Add(Me.txbTensioneClsrEd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneClsrRd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneClsrEd)
        Me.gpbVerifiche.Controls.Add(Me.lblTensioneClsr)
        Me.gpbVerifiche.Controls.Add(Me.txbFessureqpRd)
        Me.gpbVerifiche.Controls.Add(Me.txbFessureqpEd)
        Me.gpbVerifiche.Controls.Add(Me.lblFessureqpRd)
        Me.gpbVerifiche.Controls.Add(Me.lblFessureqpEd)
        Me.gpbVerifiche.Controls.Add(Me.lblFessureqp)
        Me.gpbVerifiche.Controls.Add(Me.txbFessurefRd)
        Me.gpbVerifiche.Controls.Add(Me.txbFessurefEd)
        Me.gpbVerifiche.Controls.Add(Me.lblFessurefRd)
        Me.gpbVerifiche.Controls.Add(Me.lblFessurefEd)
        Me.gpbVerifiche.Controls.Add(Me.lblFessuref)
        Me.gpbVerifiche.Controls.Add(Me.txbLambdaRd)
        Me.gpbVerifiche.Controls.Add(Me.txbLambdaEd)
        Me.gpbVerifiche.Controls.Add(Me.lblLambdaRd)
        Me.gpbVerifiche.Controls.Add(Me.lblLambdaEd)
        Me.gpbVerifiche.Controls.Add(Me.lblSnellezza)
        Me.gpbVerifiche.Controls.Add(Me.txbVSLURd)
        Me.gpbVerifiche.Controls.Add(Me.txbMSLURd)
        Me.gpbVerifiche.Controls.Add(Me.txbVSLUEd)
        Me.gpbVerifiche.Controls.Add(Me.lblVRd)
        Me.gpbVerifiche.Controls.Add(Me.lblVEd)
        Me.gpbVerifiche.Controls.Add(Me.txbMSLUEd)
        Me.gpbVerifiche.Controls.Add(Me.lblMRd)
        Me.gpbVerifiche.Controls.Add(Me.lblMEd)
        Me.gpbVerifiche.Controls.Add(Me.lblRd)
        Me.gpbVerifiche.Controls.Add(Me.lblEd)
        Me.gpbVerifiche.Controls.Add(Me.lblVSLU)
        Me.gpbVerifiche.Controls.Add(Me.lblMSLU)
        Me.gpbVerifiche.Location = New System.Drawing.Point(576, 453)
        Me.gpbVerifiche.Name = "gpbVerifiche"
        Me.gpbVerifiche.Size = New System.Drawing.Size(399, 258)
        Me.gpbVerifiche.TabIndex = 13
        Me.gpbVerifiche.TabStop = False
        Me.gpbVerifiche.Text = "Verifiche"
        '
        'txbTensioneAcciaiorRd
        '
        Me.txbTensioneAcciaiorRd.Enabled = False
        Me.txbTensioneAcciaiorRd.Location = New System.Drawing.Point(281, 218)
        Me.txbTensioneAcciaiorRd.Name = "txbTensioneAcciaiorRd"
        Me.txbTensioneAcciaiorRd.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneAcciaiorRd.TabIndex = 54
        '
        'txbTensioneAcciaiorEd
        '
        Me.txbTensioneAcciaiorEd.Enabled = False
        Me.txbTensioneAcciaiorEd.Location = New System.Drawing.Point(155, 218)
        Me.txbTensioneAcciaiorEd.Name = "txbTensioneAcciaiorEd"
        Me.txbTensioneAcciaiorEd.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneAcciaiorEd.TabIndex = 53
        '
        'lblTensioneAcciaiorRd
        '
        Me.lblTensioneAcciaiorRd.AutoSize = True
        Me.lblTensioneAcciaiorRd.Location = New System.Drawing.Point(337, 221)
        Me.lblTensioneAcciaiorRd.Name = "lblTensioneAcciaiorRd"
        Me.lblTensioneAcciaiorRd.Size = New System.Drawing.Size(52, 17)
        Me.lblTensioneAcciaiorRd.TabIndex = 52
        Me.lblTensioneAcciaiorRd.Text = "N/mmq"
        '
        'lblTensioneAcciaiorEd
        '
        Me.lblTensioneAcciaiorEd.AutoSize = True
        Me.lblTensioneAcciaiorEd.Location = New System.Drawing.Point(211, 221)
        Me.lblTensioneAcciaiorEd.Name = "lblTensioneAcciaiorEd"
        Me.lblTensioneAcciaiorEd.Size = New System.Drawing.Size(52, 17)
        Me.lblTensioneAcciaiorEd.TabIndex = 51
        Me.lblTensioneAcciaiorEd.Text = "N/mmq"
        '
        'lblTensioneAcciaior
        '
        Me.lblTensioneAcciaior.AutoSize = True
        Me.lblTensioneAcciaior.Location = New System.Drawing.Point(16, 221)
        Me.lblTensioneAcciaior.Name = "lblTensioneAcciaior"
        Me.lblTensioneAcciaior.Size = New System.Drawing.Size(140, 17)
        Me.lblTensioneAcciaior.TabIndex = 50
        Me.lblTensioneAcciaior.Text = "Tens acciaio SLE rar"
        '
        'txbTensioneClsqpRd
        '
        Me.txbTensioneClsqpRd.Enabled = False
        Me.txbTensioneClsqpRd.Location = New System.Drawing.Point(281, 192)
        Me.txbTensioneClsqpRd.Name = "txbTensioneClsqpRd"
        Me.txbTensioneClsqpRd.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneClsqpRd.TabIndex = 49
        '
        'txbTensioneClsqpEd
        '
        Me.txbTensioneClsqpEd.Enabled = False
        Me.txbTensioneClsqpEd.Location = New System.Drawing.Point(155, 192)
        Me.txbTensioneClsqpEd.Name = "txbTensioneClsqpEd"
        Me.txbTensioneClsqpEd.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneClsqpEd.TabIndex = 48
        '
        'lblTensioneClsqpRd
        '
        Me.lblTensioneClsqpRd.AutoSize = True
        Me.lblTensioneClsqpRd.Location = New System.Drawing.Point(337, 195)
        Me.lblTensioneClsqpRd.Name = "lblTensioneClsqpRd"
        Me.lblTensioneClsqpRd.Size = New System.Drawing.Size(52, 17)
        Me.lblTensioneClsqpRd.TabIndex = 47
        Me.lblTensioneClsqpRd.Text = "N/mmq"
        '
        'lblTensioneClsqpEd
        '
        Me.lblTensioneClsqpEd.AutoSize = True
        Me.lblTensioneClsqpEd.Location = New System.Drawing.Point(211, 195)
        Me.lblTensioneClsqpEd.Name = "lblTensioneClsqpEd"
        Me.lblTensioneClsqpEd.Size = New System.Drawing.Size(52, 17)
        Me.lblTensioneClsqpEd.TabIndex = 46
        Me.lblTensioneClsqpEd.Text = "N/mmq"
        '
        'lblTensioneClsqp
        '
        Me.lblTensioneClsqp.AutoSize = True
        Me.lblTensioneClsqp.Location = New System.Drawing.Point(16, 195)
        Me.lblTensioneClsqp.Name = "lblTensioneClsqp"
        Me.lblTensioneClsqp.Size = New System.Drawing.Size(139, 17)
        Me.lblTensioneClsqp.TabIndex = 45
        Me.lblTensioneClsqp.Text = "Tens cls SLE q perm"
        '
        'txbTensioneClsrRd
        '
        Me.txbTensioneClsrRd.Enabled = False
        Me.txbTensioneClsrRd.Location = New System.Drawing.Point(281, 166)
        Me.txbTensioneClsrRd.Name = "txbTensioneClsrRd"
        Me.txbTensioneClsrRd.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneClsrRd.TabIndex = 44
        '
        'txbTensioneClsrEd
        '
        Me.txbTensioneClsrEd.Enabled = False
        Me.txbTensioneClsrEd.Location = New System.Drawing.Point(155, 166)
        Me.txbTensioneClsrEd.Name = "txbTensioneClsrEd"
        Me.txbTensioneClsrEd.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneClsrEd.TabIndex = 43
        '
        'lblTensioneClsrRd
        '
        Me.lblTensioneClsrRd.AutoSize = True
        Me.lblTensioneClsrRd.Location = New System.Drawing.Point(337, 169)
        Me.lblTensioneClsrRd.Name = "lblTensioneClsrRd"
        Me.lblTensioneClsrRd.Size = New System.Drawing.Size(52, 17)
        Me.lblTensioneClsrRd.TabIndex = 42
        Me.lblTensioneClsrRd.Text = "N/mmq"
        '
        'lblTensioneClsrEd
        '
        Me.lblTensioneClsrEd.AutoSize = True
        Me.lblTensioneClsrEd.Location = New System.Drawing.Point(211, 169)
        Me.lblTensioneClsrEd.Name = "lblTensioneClsrEd"
        Me.lblTensioneClsrEd.Size = New System.Drawing.Size(52, 17)
        Me.lblTensioneClsrEd.TabIndex = 41
        Me.lblTensioneClsrEd.Text = "N/mmq"
        '
        'lblTensioneClsr
        '
        Me.lblTensioneClsr.AutoSize = True
        Me.lblTensioneClsr.Location = New System.Drawing.Point(16, 169)
        Me.lblTensioneClsr.Name = "lblTensioneClsr"
        Me.lblTensioneClsr.Size = New System.Drawing.Size(113, 17)
        Me.lblTensioneClsr.TabIndex = 40
        Me.lblTensioneClsr.Text = "Tens cls SLE rar"
        '
        'txbFessureqpRd
        '
        Me.txbFessureqpRd.Enabled = False
        Me.txbFessureqpRd.Location = New System.Drawing.Point(281, 138)
        Me.txbFessureqpRd.Name = "txbFessureqpRd"
        Me.txbFessureqpRd.Size = New System.Drawing.Size(50, 22)
        Me.txbFessureqpRd.TabIndex = 39
        '
        'txbFessureqpEd
        '
        Me.txbFessureqpEd.Enabled = False
        Me.txbFessureqpEd.Location = New System.Drawing.Point(155, 138)
        Me.txbFessureqpEd.Name = "txbFessureqpEd"
        Me.txbFessureqpEd.Size = New System.Drawing.Size(50, 22)
        Me.txbFessureqpEd.TabIndex = 38
        '
        'lblFessureqpRd
        '
        Me.lblFessureqpRd.AutoSize = True
        Me.lblFessureqpRd.Location = New System.Drawing.Point(337, 141)
        Me.lblFessureqpRd.Name = "lblFessureqpRd"
        Me.lblFessureqpRd.Size = New System.Drawing.Size(30, 17)
        Me.lblFessureqpRd.TabIndex = 37
        Me.lblFessureqpRd.Text = "mm"
        '
        'lblFessureqpEd
        '
        Me.lblFessureqpEd.AutoSize = True
        Me.lblFessureqpEd.Location = New System.Drawing.Point(211, 141)
        Me.lblFessureqpEd.Name = "lblFessureqpEd"
        Me.lblFessureqpEd.Size = New System.Drawing.Size(30, 17)
        Me.lblFessureqpEd.TabIndex = 36
        Me.lblFessureqpEd.Text = "mm"
        '
        'lblFessureqp
        '
        Me.lblFessureqp.AutoSize = True
        Me.lblFessureqp.Location = New System.Drawing.Point(16, 141)
        Me.lblFessureqp.Name = "lblFessureqp"
        Me.lblFessureqp.Size = New System.Drawing.Size(137, 17)
        Me.lblFessureqp.TabIndex = 35
        Me.lblFessureqp.Text = "Fessure SLE q perm"
        '
        'txbFessurefRd
        '
        Me.txbFessurefRd.Enabled = False
        Me.txbFessurefRd.Location = New System.Drawing.Point(281, 111)
        Me.txbFessurefRd.Name = "txbFessurefRd"
        Me.txbFessurefRd.Size = New System.Drawing.Size(50, 22)
        Me.txbFessurefRd.TabIndex = 34
        '
        'txbFessurefEd
        '
        Me.txbFessurefEd.Enabled = False
        Me.txbFessurefEd.Location = New System.Drawing.Point(155, 111)
        Me.txbFessurefEd.Name = "txbFessurefEd"
        Me.txbFessurefEd.Size = New System.Drawing.Size(50, 22)
        Me.txbFessurefEd.TabIndex = 33
        '
        'lblFessurefRd
        '
        Me.lblFessurefRd.AutoSize = True
        Me.lblFessurefRd.Location = New System.Drawing.Point(337, 114)
        Me.lblFessurefRd.Name = "lblFessurefRd"
        Me.lblFessurefRd.Size = New System.Drawing.Size(30, 17)
        Me.lblFessurefRd.TabIndex = 32
        Me.lblFessurefRd.Text = "mm"
        '
        'lblFessurefEd
        '
        Me.lblFessurefEd.AutoSize = True
        Me.lblFessurefEd.Location = New System.Drawing.Point(211, 114)
        Me.lblFessurefEd.Name = "lblFessurefEd"
        Me.lblFessurefEd.Size = New System.Drawing.Size(30, 17)
        Me.lblFessurefEd.TabIndex = 31
        Me.lblFessurefEd.Text = "mm"
        '
        'lblFessuref
        '
        Me.lblFessuref.AutoSize = True
        Me.lblFessuref.Location = New System.Drawing.Point(16, 114)
        Me.lblFessuref.Name = "lblFessuref"
        Me.lblFessuref.Size = New System.Drawing.Size(118, 17)
        Me.lblFessuref.TabIndex = 30
        Me.lblFessuref.Text = "Fessure SLE freq"
        '
        'txbLambdaEd
        '
        Me.txbLambdaEd.Enabled = False
        Me.txbLambdaEd.Location = New System.Drawing.Point(155, 85)
        Me.txbLambdaEd.Name = "txbLambdaEd"
        Me.txbLambdaEd.Size = New System.Drawing.Size(50, 22)
        Me.txbLambdaEd.TabIndex = 28
        '
        'lblLambdaEd
        '
        Me.lblLambdaEd.AutoSize = True
        Me.lblLambdaEd.Location = New System.Drawing.Point(211, 88)
        Me.lblLambdaEd.Name = "lblLambdaEd"
        Me.lblLambdaEd.Size = New System.Drawing.Size(38, 17)
        Me.lblLambdaEd.TabIndex = 26
        Me.lblLambdaEd.Text = "adim"
        '
        'lblSnellezza
        '
        Me.lblSnellezza.AutoSize = True
        Me.lblSnellezza.Location = New System.Drawing.Point(16, 88)
        Me.lblSnellezza.Name = "lblSnellezza"
        Me.lblSnellezza.Size = New System.Drawing.Size(124, 17)
        Me.lblSnellezza.TabIndex = 25
        Me.lblSnellezza.Text = "Snellezza Lambda"
        '
        'txbVSLUEd
        '
        Me.txbVSLUEd.Enabled = False
        Me.txbVSLUEd.Location = New System.Drawing.Point(155, 59)
        Me.txbVSLUEd.Name = "txbVSLUEd"
        Me.txbVSLUEd.Size = New System.Drawing.Size(50, 22)
        Me.txbVSLUEd.TabIndex = 23
        '
        'lblVEd
        '
        Me.lblVEd.AutoSize = True
        Me.lblVEd.Location = New System.Drawing.Point(211, 62)
        Me.lblVEd.Name = "lblVEd"
        Me.lblVEd.Size = New System.Drawing.Size(25, 17)
        Me.lblVEd.TabIndex = 21
        Me.lblVEd.Text = "kN"
        '
        'txbMSLUEd
        '
        Me.txbMSLUEd.Enabled = False
        Me.txbMSLUEd.Location = New System.Drawing.Point(155, 33)
        Me.txbMSLUEd.Name = "txbMSLUEd"
        Me.txbMSLUEd.Size = New System.Drawing.Size(50, 22)
        Me.txbMSLUEd.TabIndex = 19
        '
        'lblMEd
        '
        Me.lblMEd.AutoSize = True
        Me.lblMEd.Location = New System.Drawing.Point(211, 36)
        Me.lblMEd.Name = "lblMEd"
        Me.lblMEd.Size = New System.Drawing.Size(36, 17)
        Me.lblMEd.TabIndex = 17
        Me.lblMEd.Text = "kNm"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "pdf"
        Me.SaveFileDialog.FileName = "Documento.pdf"
        Me.SaveFileDialog.Filter = """File pdf"" (*.pdf)|*.pdf"
        '
        'txbTensioneAcciaiof
        '
        Me.txbTensioneAcciaiof.Enabled = False
        Me.txbTensioneAcciaiof.Location = New System.Drawing.Point(451, 33)
        Me.txbTensioneAcciaiof.Name = "txbTensioneAcciaiof"
        Me.txbTensioneAcciaiof.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneAcciaiof.TabIndex = 55
        Me.txbTensioneAcciaiof.Visible = False
        '
        'lblTensioneAcciaiof
        '
        Me.lblTensioneAcciaiof.AutoSize = True
        Me.lblTensioneAcciaiof.Location = New System.Drawing.Point(209, 35)
        Me.lblTensioneAcciaiof.Name = "lblTensioneAcciaiof"
        Me.lblTensioneAcciaiof.Size = New System.Drawing.Size(183, 17)
        Me.lblTensioneAcciaiof.TabIndex = 54
        Me.lblTensioneAcciaiof.Text = "Tens acciaio SLE frequente"
        Me.lblTensioneAcciaiof.Visible = False
        '
        'txbTensioneAcciaioqp
        '
        Me.txbTensioneAcciaioqp.Enabled = False
        Me.txbTensioneAcciaioqp.Location = New System.Drawing.Point(451, 60)
        Me.txbTensioneAcciaioqp.Name = "txbTensioneAcciaioqp"
        Me.txbTensioneAcciaioqp.Size = New System.Drawing.Size(50, 22)
        Me.txbTensioneAcciaioqp.TabIndex = 57
        Me.txbTensioneAcciaioqp.Visible = False
        '
        'lblTensioneAcciaioqp
        '
        Me.lblTensioneAcciaioqp.AutoSize = True
        Me.lblTensioneAcciaioqp.Location = New System.Drawing.Point(209, 63)
        Me.lblTensioneAcciaioqp.Name = "lblTensioneAcciaioqp"
        Me.lblTensioneAcciaioqp.Size = New System.Drawing.Size(236, 17)
        Me.lblTensioneAcciaioqp.TabIndex = 56
        Me.lblTensioneAcciaioqp.Text = "Tens acciaio SLE quasi permanente"
        Me.lblTensioneAcciaioqp.Visible = False
        '
        'bttInformazioni
        '
        Me.bttInformazioni.Location = New System.Drawing.Point(731, 33)
        Me.bttInformazioni.Name = "bttInformazioni"
        Me.bttInformazioni.Size = New System.Drawing.Size(37, 38)
        Me.bttInformazioni.TabIndex = 58
        Me.bttInformazioni.Text = "?"
        Me.bttInformazioni.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.Controls.Add(Me.bttInformazioni)
        Me.Controls.Add(Me.txbTensioneAcciaioqp)
        Me.Controls.Add(Me.lblTensioneAcciaioqp)
        Me.Controls.Add(Me.txbTensioneAcciaiof)
        Me.Controls.Add(Me.lblTensioneAcciaiof)
        Me.Controls.Add(Me.gpbVerifiche)
        Me.Controls.Add(Me.bttStampa)
        Me.Controls.Add(Me.bttCalcola)
        Me.Controls.Add(Me.grbSchemaCarichi)
        Me.Controls.Add(Me.gpbCarichi)
        Me.Controls.Add(Me.gpBMateriali)
        Me.Controls.Add(Me.grbSezione)
        Me.Controls.Add(Me.grbGeometria)
        Me.Controls.Add(Me.gpbDatiGenerali)
        Me.Controls.Add(Me.grbNeve)
        Me.Controls.Add(Me.pctSezione)
        Me.Controls.Add(Me.pctFigura)
        Me.Controls.Add(Me.grbTipoSbalzo)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENLANIX Sbalzi - Verifica sbalzi secondo DM 2008 - Licenza intestata a VERSIONE " & _
    "DEMO"
        Me.grbTipoSbalzo.ResumeLayout(False)
        Me.grbTipoSbalzo.PerformLayout()
        CType(Me.pctFigura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctSezione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbNeve.ResumeLayout(False)
        Me.grbNeve.PerformLayout()
        Me.gpbDatiGenerali.ResumeLayout(False)
        Me.gpbDatiGenerali.PerformLayout()
        Me.grbGeometria.ResumeLayout(False)
        Me.grbGeometria.PerformLayout()
        CType(Me.numLuce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInclinazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSezione.ResumeLayout(False)
        Me.grbSezione.PerformLayout()
        CType(Me.numCopriferro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInterasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDiametro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAltezza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpBMateriali.ResumeLayout(False)
        Me.gpBMateriali.PerformLayout()
        Me.gpbCarichi.ResumeLayout(False)
        Me.gpbCarichi.PerformLayout()
        Me.grbSchemaCarichi.ResumeLayout(False)
        Me.grbSchemaCarichi.PerformLayout()
        Me.gpbVerifiche.ResumeLayout(False)
        Me.gpbVerifiche.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
