Partial Class _01_03_01__00_BaciaDoParanaiba
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_03_01__00_BaciaDoParanaiba))
        Me.lvl_DesenvolvidoPor = New System.Windows.Forms.Label()
        Me.fig_EVTANIX = New System.Windows.Forms.PictureBox()
        Me.fig_DORREFEN = New System.Windows.Forms.PictureBox()
        Me.fig_DALVEBEX = New System.Windows.Forms.PictureBox()
        Me.lbl_ValorCobrado = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_Titulo = New System.Windows.Forms.Label()
        Me.btt_Calcular = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.cmbx_ClasseCorpoHidrico = New System.Windows.Forms.ComboBox()
        Me.lbl_ClasseCorpoHidrico = New System.Windows.Forms.Label()
        Me.cmbx_TipoUsuario = New System.Windows.Forms.ComboBox()
        Me.lbl_TipoUsuario = New System.Windows.Forms.Label()
        Me.simRadioButton = New System.Windows.Forms.RadioButton()
        Me.naoRadioButton = New System.Windows.Forms.RadioButton()
        Me.reservatorioPanel = New System.Windows.Forms.Panel()
        Me.reservatorioPrivadoLabel = New System.Windows.Forms.Label()
        Me.indiceDePerdasPanel = New System.Windows.Forms.Panel()
        Me.indiceDePerdasNaDistribuicao2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.indiceDePerdasNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.indiceDePerdasLabel = New System.Windows.Forms.Label()
        Me.intervaloIndiceDePerdasComboBox = New System.Windows.Forms.ComboBox()
        Me.intervaloIndiceDePerdasLabel = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoTotal = New System.Windows.Forms.Label()
        Me.lbl_ValorTotal = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoLancamento = New System.Windows.Forms.Label()
        Me.lbl_ValorLanc = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoCaptacao = New System.Windows.Forms.Label()
        Me.lbl_ValorCap = New System.Windows.Forms.Label()
        Me.anoBaseDeProgressaoComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.industriaEMineracaoPanel = New System.Windows.Forms.Panel()
        Me.indiceDeAguaDeReusoComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.indiceDeReutilizacaoComboBox = New System.Windows.Forms.ComboBox()
        Me.indiceDeReutulizacaoLabel = New System.Windows.Forms.Label()
        Me.cargaAnualDeDBOTextBox = New System.Windows.Forms.TextBox()
        Me.cargaAnualDeDBOLabel = New System.Windows.Forms.Label()
        Me.volumeAnualDeCaptacaoMedidoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeCaptacaoOutorgadoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeCaptacaoMedidoLabel = New System.Windows.Forms.Label()
        Me.volumeAnualDeCaptacaoOutorgadoLabel = New System.Windows.Forms.Label()
        Me.eficienciaDeRemocaoCODBOLabel = New System.Windows.Forms.Label()
        Me.eficienciaDeRemocaoCODBOComboBox = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.arquivoGerarRelatorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.arquivoGerarRelatorioSalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.arquivoFecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.arquivoSairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JanelasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasInicioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.janelasMetologiaVigenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasNovaMetodologiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasNovaMetodologiaUsoInternoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasNovaMetodologiaPCHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasNovaMetodologiaTransposiçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasMetodologiaDeOutrasBaciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.janelasOutrasBaciasParanaíbaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ajudaManualDoUsuárioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreOSiCUAToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.ajudaContratosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produto01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produto02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produto04SimuladorDaCobrançaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ajudaSobreSiCUAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.fig_EVTANIX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.reservatorioPanel.SuspendLayout()
        Me.indiceDePerdasPanel.SuspendLayout()
        CType(Me.indiceDePerdasNaDistribuicao2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.indiceDePerdasNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.industriaEMineracaoPanel.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvl_DesenvolvidoPor
        '
        Me.lvl_DesenvolvidoPor.AutoSize = True
        Me.lvl_DesenvolvidoPor.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lvl_DesenvolvidoPor.Location = New System.Drawing.Point(534, 489)
        Me.lvl_DesenvolvidoPor.Name = "lvl_DesenvolvidoPor"
        Me.lvl_DesenvolvidoPor.Size = New System.Drawing.Size(93, 13)
        Me.lvl_DesenvolvidoPor.TabIndex = 1
        Me.lvl_DesenvolvidoPor.Text = "Desenvolvido por:"
        Me.lvl_DesenvolvidoPor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fig_EVTANIX
        '
        Me.fig_EVTANIX.BackColor = System.Drawing.Color.Transparent
        Me.fig_EVTANIX.Image = CType(resources.GetObject("fig_EVTANIX.Image"), System.Drawing.Image)
        Me.fig_EVTANIX.Location = New System.Drawing.Point(537, 505)
        Me.fig_EVTANIX.Name = "fig_EVTANIX"
        Me.fig_EVTANIX.Size = New System.Drawing.Size(144, 45)
        Me.fig_EVTANIX.TabIndex = 70
        Me.fig_EVTANIX.TabStop = False
        '
        'fig_DORREFEN
        '
        Me.fig_DORREFEN.BackColor = System.Drawing.Color.Transparent
        Me.fig_DORREFEN.Image = CType(resources.GetObject("fig_DORREFEN.Image"), System.Drawing.Image)
        Me.fig_DORREFEN.Location = New System.Drawing.Point(58, 104)
        Me.fig_DORREFEN.Name = "fig_DORREFEN"
        Me.fig_DORREFEN.Size = New System.Drawing.Size(100, 75)
        Me.fig_DORREFEN.TabIndex = 71
        Me.fig_DORREFEN.TabStop = False
        '
        'fig_DALVEBEX
        '
        Me.fig_DALVEBEX.BackColor = System.Drawing.Color.Transparent
        Me.fig_DALVEBEX.Image = CType(resources.GetObject("fig_DALVEBEX.Image"), System.Drawing.Image)
        Me.fig_DALVEBEX.Location = New System.Drawing.Point(590, 103)
        Me.fig_DALVEBEX.Name = "fig_DALVEBEX"
        Me.fig_DALVEBEX.Size = New System.Drawing.Size(91, 76)
        Me.fig_DALVEBEX.TabIndex = 72
        Me.fig_DALVEBEX.TabStop = False
        '
        'lbl_ValorCobrado
        '
        Me.lbl_ValorCobrado.AutoSize = True
        Me.lbl_ValorCobrado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCobrado.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorCobrado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_ValorCobrado.Location = New System.Drawing.Point(482, 218)
        Me.lbl_ValorCobrado.Name = "lbl_ValorCobrado"
        Me.lbl_ValorCobrado.Size = New System.Drawing.Size(192, 36)
        Me.lbl_ValorCobrado.TabIndex = 2
        Me.lbl_ValorCobrado.Text = "VALORES DE COBRANÇA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIMULADOS"
        Me.lbl_ValorCobrado.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox3.Location = New System.Drawing.Point(476, 210)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(205, 273)
        Me.PictureBox3.TabIndex = 87
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(58, 210)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(205, 273)
        Me.PictureBox1.TabIndex = 84
        Me.PictureBox1.TabStop = False
        '
        'lbl_Titulo
        '
        Me.lbl_Titulo.AutoSize = True
        Me.lbl_Titulo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Titulo.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Titulo.Location = New System.Drawing.Point(59, 24)
        Me.lbl_Titulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_Titulo.Name = "lbl_Titulo"
        Me.lbl_Titulo.Size = New System.Drawing.Size(623, 66)
        Me.lbl_Titulo.TabIndex = 0
        Me.lbl_Titulo.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do Rio" &
    " São Francisco"
        Me.lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btt_Calcular
        '
        Me.btt_Calcular.Enabled = False
        Me.btt_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btt_Calcular.Location = New System.Drawing.Point(323, 148)
        Me.btt_Calcular.Name = "btt_Calcular"
        Me.btt_Calcular.Size = New System.Drawing.Size(92, 40)
        Me.btt_Calcular.TabIndex = 22
        Me.btt_Calcular.Text = "CALCULAR"
        Me.btt_Calcular.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox4.Location = New System.Drawing.Point(267, 210)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(205, 273)
        Me.PictureBox4.TabIndex = 103
        Me.PictureBox4.TabStop = False
        '
        'cmbx_ClasseCorpoHidrico
        '
        Me.cmbx_ClasseCorpoHidrico.Enabled = False
        Me.cmbx_ClasseCorpoHidrico.FormattingEnabled = True
        Me.cmbx_ClasseCorpoHidrico.Items.AddRange(New Object() {"Selecione", "Especial", "Classe I", "Classe II", "Classe III", "Classe IV"})
        Me.cmbx_ClasseCorpoHidrico.Location = New System.Drawing.Point(170, 253)
        Me.cmbx_ClasseCorpoHidrico.Name = "cmbx_ClasseCorpoHidrico"
        Me.cmbx_ClasseCorpoHidrico.Size = New System.Drawing.Size(89, 21)
        Me.cmbx_ClasseCorpoHidrico.TabIndex = 6
        Me.cmbx_ClasseCorpoHidrico.Text = "Selecione"
        '
        'lbl_ClasseCorpoHidrico
        '
        Me.lbl_ClasseCorpoHidrico.AutoSize = True
        Me.lbl_ClasseCorpoHidrico.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ClasseCorpoHidrico.Location = New System.Drawing.Point(71, 245)
        Me.lbl_ClasseCorpoHidrico.Name = "lbl_ClasseCorpoHidrico"
        Me.lbl_ClasseCorpoHidrico.Size = New System.Drawing.Size(85, 26)
        Me.lbl_ClasseCorpoHidrico.TabIndex = 5
        Me.lbl_ClasseCorpoHidrico.Text = "Classe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Corpo Hídrico) :"
        Me.lbl_ClasseCorpoHidrico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbx_TipoUsuario
        '
        Me.cmbx_TipoUsuario.FormattingEnabled = True
        Me.cmbx_TipoUsuario.Items.AddRange(New Object() {"Selecione", "Aquicultura", "Dessedentação Animal", "Indústria", "Irrigação", "Mineração", "Saneamento"})
        Me.cmbx_TipoUsuario.Location = New System.Drawing.Point(170, 217)
        Me.cmbx_TipoUsuario.Name = "cmbx_TipoUsuario"
        Me.cmbx_TipoUsuario.Size = New System.Drawing.Size(89, 21)
        Me.cmbx_TipoUsuario.TabIndex = 4
        Me.cmbx_TipoUsuario.Text = "Selecione"
        '
        'lbl_TipoUsuario
        '
        Me.lbl_TipoUsuario.AutoSize = True
        Me.lbl_TipoUsuario.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_TipoUsuario.Location = New System.Drawing.Point(77, 221)
        Me.lbl_TipoUsuario.Name = "lbl_TipoUsuario"
        Me.lbl_TipoUsuario.Size = New System.Drawing.Size(73, 13)
        Me.lbl_TipoUsuario.TabIndex = 3
        Me.lbl_TipoUsuario.Text = "Tipo Usuário :"
        Me.lbl_TipoUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'simRadioButton
        '
        Me.simRadioButton.AutoSize = True
        Me.simRadioButton.Location = New System.Drawing.Point(45, 55)
        Me.simRadioButton.Name = "simRadioButton"
        Me.simRadioButton.Size = New System.Drawing.Size(42, 17)
        Me.simRadioButton.TabIndex = 1
        Me.simRadioButton.TabStop = True
        Me.simRadioButton.Text = "Sim"
        Me.simRadioButton.UseVisualStyleBackColor = True
        '
        'naoRadioButton
        '
        Me.naoRadioButton.AutoSize = True
        Me.naoRadioButton.Location = New System.Drawing.Point(107, 55)
        Me.naoRadioButton.Name = "naoRadioButton"
        Me.naoRadioButton.Size = New System.Drawing.Size(45, 17)
        Me.naoRadioButton.TabIndex = 2
        Me.naoRadioButton.TabStop = True
        Me.naoRadioButton.Text = "Não"
        Me.naoRadioButton.UseVisualStyleBackColor = True
        '
        'reservatorioPanel
        '
        Me.reservatorioPanel.BackColor = System.Drawing.Color.LightGray
        Me.reservatorioPanel.Controls.Add(Me.reservatorioPrivadoLabel)
        Me.reservatorioPanel.Controls.Add(Me.simRadioButton)
        Me.reservatorioPanel.Controls.Add(Me.naoRadioButton)
        Me.reservatorioPanel.Enabled = False
        Me.reservatorioPanel.Location = New System.Drawing.Point(272, 217)
        Me.reservatorioPanel.Name = "reservatorioPanel"
        Me.reservatorioPanel.Size = New System.Drawing.Size(195, 84)
        Me.reservatorioPanel.TabIndex = 20
        '
        'reservatorioPrivadoLabel
        '
        Me.reservatorioPrivadoLabel.Location = New System.Drawing.Point(8, 7)
        Me.reservatorioPrivadoLabel.Name = "reservatorioPrivadoLabel"
        Me.reservatorioPrivadoLabel.Size = New System.Drawing.Size(178, 40)
        Me.reservatorioPrivadoLabel.TabIndex = 0
        Me.reservatorioPrivadoLabel.Text = "A captação é feita em reservatório " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "privado ou construído " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "com re" &
    "cursos próprios?"
        Me.reservatorioPrivadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'indiceDePerdasPanel
        '
        Me.indiceDePerdasPanel.BackColor = System.Drawing.Color.LightGray
        Me.indiceDePerdasPanel.Controls.Add(Me.indiceDePerdasNaDistribuicao2NumericUpDown)
        Me.indiceDePerdasPanel.Controls.Add(Me.indiceDePerdasNumericUpDown)
        Me.indiceDePerdasPanel.Controls.Add(Me.indiceDePerdasLabel)
        Me.indiceDePerdasPanel.Controls.Add(Me.intervaloIndiceDePerdasComboBox)
        Me.indiceDePerdasPanel.Controls.Add(Me.intervaloIndiceDePerdasLabel)
        Me.indiceDePerdasPanel.Enabled = False
        Me.indiceDePerdasPanel.Location = New System.Drawing.Point(272, 401)
        Me.indiceDePerdasPanel.Name = "indiceDePerdasPanel"
        Me.indiceDePerdasPanel.Size = New System.Drawing.Size(195, 72)
        Me.indiceDePerdasPanel.TabIndex = 21
        '
        'indiceDePerdasNaDistribuicao2NumericUpDown
        '
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.DecimalPlaces = 2
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Enabled = False
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Location = New System.Drawing.Point(113, 40)
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Minimum = New Decimal(New Integer() {3501, 0, 0, 131072})
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Name = "indiceDePerdasNaDistribuicao2NumericUpDown"
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Size = New System.Drawing.Size(73, 20)
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.TabIndex = 4
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.ThousandsSeparator = True
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Value = New Decimal(New Integer() {3501, 0, 0, 131072})
        Me.indiceDePerdasNaDistribuicao2NumericUpDown.Visible = False
        '
        'indiceDePerdasNumericUpDown
        '
        Me.indiceDePerdasNumericUpDown.DecimalPlaces = 2
        Me.indiceDePerdasNumericUpDown.Enabled = False
        Me.indiceDePerdasNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.indiceDePerdasNumericUpDown.Location = New System.Drawing.Point(113, 40)
        Me.indiceDePerdasNumericUpDown.Maximum = New Decimal(New Integer() {3199, 0, 0, 131072})
        Me.indiceDePerdasNumericUpDown.Name = "indiceDePerdasNumericUpDown"
        Me.indiceDePerdasNumericUpDown.Size = New System.Drawing.Size(73, 20)
        Me.indiceDePerdasNumericUpDown.TabIndex = 3
        Me.indiceDePerdasNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.indiceDePerdasNumericUpDown.ThousandsSeparator = True
        Me.indiceDePerdasNumericUpDown.Value = New Decimal(New Integer() {3199, 0, 0, 131072})
        Me.indiceDePerdasNumericUpDown.Visible = False
        '
        'indiceDePerdasLabel
        '
        Me.indiceDePerdasLabel.AutoSize = True
        Me.indiceDePerdasLabel.Location = New System.Drawing.Point(35, 44)
        Me.indiceDePerdasLabel.Name = "indiceDePerdasLabel"
        Me.indiceDePerdasLabel.Size = New System.Drawing.Size(39, 13)
        Me.indiceDePerdasLabel.TabIndex = 2
        Me.indiceDePerdasLabel.Text = "Ipd (%)"
        '
        'intervaloIndiceDePerdasComboBox
        '
        Me.intervaloIndiceDePerdasComboBox.Enabled = False
        Me.intervaloIndiceDePerdasComboBox.FormattingEnabled = True
        Me.intervaloIndiceDePerdasComboBox.Items.AddRange(New Object() {"Selecione", "Ipd < 32%", "32% ≤ Ipd ≤ 35%", "Ipd > 35%", "Não Informado"})
        Me.intervaloIndiceDePerdasComboBox.Location = New System.Drawing.Point(113, 8)
        Me.intervaloIndiceDePerdasComboBox.Name = "intervaloIndiceDePerdasComboBox"
        Me.intervaloIndiceDePerdasComboBox.Size = New System.Drawing.Size(74, 21)
        Me.intervaloIndiceDePerdasComboBox.TabIndex = 1
        Me.intervaloIndiceDePerdasComboBox.Text = "Selecione"
        '
        'intervaloIndiceDePerdasLabel
        '
        Me.intervaloIndiceDePerdasLabel.AutoSize = True
        Me.intervaloIndiceDePerdasLabel.Location = New System.Drawing.Point(4, 5)
        Me.intervaloIndiceDePerdasLabel.Name = "intervaloIndiceDePerdasLabel"
        Me.intervaloIndiceDePerdasLabel.Size = New System.Drawing.Size(101, 26)
        Me.intervaloIndiceDePerdasLabel.TabIndex = 0
        Me.intervaloIndiceDePerdasLabel.Text = "Índice de Perdas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Distribuição - Ipd"
        Me.intervaloIndiceDePerdasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ValorCobradoTotal
        '
        Me.lbl_ValorCobradoTotal.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorCobradoTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoTotal.Location = New System.Drawing.Point(501, 405)
        Me.lbl_ValorCobradoTotal.Name = "lbl_ValorCobradoTotal"
        Me.lbl_ValorCobradoTotal.Size = New System.Drawing.Size(156, 29)
        Me.lbl_ValorCobradoTotal.TabIndex = 27
        Me.lbl_ValorCobradoTotal.Text = "R$ 0,00"
        Me.lbl_ValorCobradoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorTotal
        '
        Me.lbl_ValorTotal.AutoSize = True
        Me.lbl_ValorTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorTotal.Location = New System.Drawing.Point(497, 386)
        Me.lbl_ValorTotal.Name = "lbl_ValorTotal"
        Me.lbl_ValorTotal.Size = New System.Drawing.Size(60, 19)
        Me.lbl_ValorTotal.TabIndex = 26
        Me.lbl_ValorTotal.Text = "TOTAL :"
        Me.lbl_ValorTotal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoLancamento
        '
        Me.lbl_ValorCobradoLancamento.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoLancamento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoLancamento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoLancamento.Location = New System.Drawing.Point(501, 339)
        Me.lbl_ValorCobradoLancamento.Name = "lbl_ValorCobradoLancamento"
        Me.lbl_ValorCobradoLancamento.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoLancamento.TabIndex = 25
        Me.lbl_ValorCobradoLancamento.Text = "R$ 0,00"
        Me.lbl_ValorCobradoLancamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorLanc
        '
        Me.lbl_ValorLanc.AutoSize = True
        Me.lbl_ValorLanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorLanc.Location = New System.Drawing.Point(498, 325)
        Me.lbl_ValorLanc.Name = "lbl_ValorLanc"
        Me.lbl_ValorLanc.Size = New System.Drawing.Size(72, 13)
        Me.lbl_ValorLanc.TabIndex = 24
        Me.lbl_ValorLanc.Text = "Lançamento :"
        Me.lbl_ValorLanc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoCaptacao
        '
        Me.lbl_ValorCobradoCaptacao.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoCaptacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoCaptacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoCaptacao.Location = New System.Drawing.Point(501, 288)
        Me.lbl_ValorCobradoCaptacao.Name = "lbl_ValorCobradoCaptacao"
        Me.lbl_ValorCobradoCaptacao.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoCaptacao.TabIndex = 23
        Me.lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
        Me.lbl_ValorCobradoCaptacao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorCap
        '
        Me.lbl_ValorCap.AutoSize = True
        Me.lbl_ValorCap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCap.Location = New System.Drawing.Point(498, 272)
        Me.lbl_ValorCap.Name = "lbl_ValorCap"
        Me.lbl_ValorCap.Size = New System.Drawing.Size(59, 13)
        Me.lbl_ValorCap.TabIndex = 22
        Me.lbl_ValorCap.Text = "Captação :"
        '
        'anoBaseDeProgressaoComboBox
        '
        Me.anoBaseDeProgressaoComboBox.Enabled = False
        Me.anoBaseDeProgressaoComboBox.FormattingEnabled = True
        Me.anoBaseDeProgressaoComboBox.Items.AddRange(New Object() {"Selecione", "2016", "2017", "2018", "2019", "2020"})
        Me.anoBaseDeProgressaoComboBox.Location = New System.Drawing.Point(170, 289)
        Me.anoBaseDeProgressaoComboBox.Name = "anoBaseDeProgressaoComboBox"
        Me.anoBaseDeProgressaoComboBox.Size = New System.Drawing.Size(89, 21)
        Me.anoBaseDeProgressaoComboBox.TabIndex = 8
        Me.anoBaseDeProgressaoComboBox.Text = "Selecione"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(71, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 26)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Ano Base" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para Progressão"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'industriaEMineracaoPanel
        '
        Me.industriaEMineracaoPanel.BackColor = System.Drawing.Color.LightGray
        Me.industriaEMineracaoPanel.Controls.Add(Me.indiceDeAguaDeReusoComboBox)
        Me.industriaEMineracaoPanel.Controls.Add(Me.Label2)
        Me.industriaEMineracaoPanel.Controls.Add(Me.indiceDeReutilizacaoComboBox)
        Me.industriaEMineracaoPanel.Controls.Add(Me.indiceDeReutulizacaoLabel)
        Me.industriaEMineracaoPanel.Enabled = False
        Me.industriaEMineracaoPanel.Location = New System.Drawing.Point(272, 315)
        Me.industriaEMineracaoPanel.Name = "industriaEMineracaoPanel"
        Me.industriaEMineracaoPanel.Size = New System.Drawing.Size(195, 72)
        Me.industriaEMineracaoPanel.TabIndex = 19
        '
        'indiceDeAguaDeReusoComboBox
        '
        Me.indiceDeAguaDeReusoComboBox.Enabled = False
        Me.indiceDeAguaDeReusoComboBox.FormattingEnabled = True
        Me.indiceDeAguaDeReusoComboBox.Items.AddRange(New Object() {"Selecione", "0 - 20%", "21 - 40%", "41 - 60%", "61 - 80%", "81 - 100%"})
        Me.indiceDeAguaDeReusoComboBox.Location = New System.Drawing.Point(113, 40)
        Me.indiceDeAguaDeReusoComboBox.Name = "indiceDeAguaDeReusoComboBox"
        Me.indiceDeAguaDeReusoComboBox.Size = New System.Drawing.Size(74, 21)
        Me.indiceDeAguaDeReusoComboBox.TabIndex = 3
        Me.indiceDeAguaDeReusoComboBox.Text = "Selecione"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Índice de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Água de Reuso"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'indiceDeReutilizacaoComboBox
        '
        Me.indiceDeReutilizacaoComboBox.Enabled = False
        Me.indiceDeReutilizacaoComboBox.FormattingEnabled = True
        Me.indiceDeReutilizacaoComboBox.Items.AddRange(New Object() {"Selecione", "0 - 20%", "21 - 40%", "41 - 60%", "61 - 80%", "81 - 100%"})
        Me.indiceDeReutilizacaoComboBox.Location = New System.Drawing.Point(113, 8)
        Me.indiceDeReutilizacaoComboBox.Name = "indiceDeReutilizacaoComboBox"
        Me.indiceDeReutilizacaoComboBox.Size = New System.Drawing.Size(74, 21)
        Me.indiceDeReutilizacaoComboBox.TabIndex = 1
        Me.indiceDeReutilizacaoComboBox.Text = "Selecione"
        '
        'indiceDeReutulizacaoLabel
        '
        Me.indiceDeReutulizacaoLabel.AutoSize = True
        Me.indiceDeReutulizacaoLabel.Location = New System.Drawing.Point(16, 4)
        Me.indiceDeReutulizacaoLabel.Name = "indiceDeReutulizacaoLabel"
        Me.indiceDeReutulizacaoLabel.Size = New System.Drawing.Size(65, 26)
        Me.indiceDeReutulizacaoLabel.TabIndex = 0
        Me.indiceDeReutulizacaoLabel.Text = "Índice de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reutilização"
        Me.indiceDeReutulizacaoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cargaAnualDeDBOTextBox
        '
        Me.cargaAnualDeDBOTextBox.Enabled = False
        Me.cargaAnualDeDBOTextBox.Location = New System.Drawing.Point(170, 395)
        Me.cargaAnualDeDBOTextBox.MaxLength = 12
        Me.cargaAnualDeDBOTextBox.Name = "cargaAnualDeDBOTextBox"
        Me.cargaAnualDeDBOTextBox.Size = New System.Drawing.Size(89, 20)
        Me.cargaAnualDeDBOTextBox.TabIndex = 16
        Me.cargaAnualDeDBOTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cargaAnualDeDBOLabel
        '
        Me.cargaAnualDeDBOLabel.AutoSize = True
        Me.cargaAnualDeDBOLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cargaAnualDeDBOLabel.Location = New System.Drawing.Point(81, 393)
        Me.cargaAnualDeDBOLabel.Name = "cargaAnualDeDBOLabel"
        Me.cargaAnualDeDBOLabel.Size = New System.Drawing.Size(65, 26)
        Me.cargaAnualDeDBOLabel.TabIndex = 15
        Me.cargaAnualDeDBOLabel.Text = "Carga Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de DBO"
        Me.cargaAnualDeDBOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'volumeAnualDeCaptacaoMedidoTextBox
        '
        Me.volumeAnualDeCaptacaoMedidoTextBox.Enabled = False
        Me.volumeAnualDeCaptacaoMedidoTextBox.Location = New System.Drawing.Point(170, 360)
        Me.volumeAnualDeCaptacaoMedidoTextBox.MaxLength = 12
        Me.volumeAnualDeCaptacaoMedidoTextBox.Name = "volumeAnualDeCaptacaoMedidoTextBox"
        Me.volumeAnualDeCaptacaoMedidoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeCaptacaoMedidoTextBox.TabIndex = 12
        Me.volumeAnualDeCaptacaoMedidoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualDeCaptacaoOutorgadoTextBox
        '
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Enabled = False
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Location = New System.Drawing.Point(170, 325)
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.MaxLength = 12
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Name = "volumeAnualDeCaptacaoOutorgadoTextBox"
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.TabIndex = 10
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualDeCaptacaoMedidoLabel
        '
        Me.volumeAnualDeCaptacaoMedidoLabel.AutoSize = True
        Me.volumeAnualDeCaptacaoMedidoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeCaptacaoMedidoLabel.Location = New System.Drawing.Point(68, 356)
        Me.volumeAnualDeCaptacaoMedidoLabel.Name = "volumeAnualDeCaptacaoMedidoLabel"
        Me.volumeAnualDeCaptacaoMedidoLabel.Size = New System.Drawing.Size(91, 26)
        Me.volumeAnualDeCaptacaoMedidoLabel.TabIndex = 11
        Me.volumeAnualDeCaptacaoMedidoLabel.Text = "Volume Anual de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Captação Medido"
        Me.volumeAnualDeCaptacaoMedidoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'volumeAnualDeCaptacaoOutorgadoLabel
        '
        Me.volumeAnualDeCaptacaoOutorgadoLabel.AutoSize = True
        Me.volumeAnualDeCaptacaoOutorgadoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Location = New System.Drawing.Point(60, 319)
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Name = "volumeAnualDeCaptacaoOutorgadoLabel"
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Size = New System.Drawing.Size(106, 26)
        Me.volumeAnualDeCaptacaoOutorgadoLabel.TabIndex = 9
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Text = "Volume Anual de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Captação Outorgado"
        Me.volumeAnualDeCaptacaoOutorgadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'eficienciaDeRemocaoCODBOLabel
        '
        Me.eficienciaDeRemocaoCODBOLabel.AutoSize = True
        Me.eficienciaDeRemocaoCODBOLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.eficienciaDeRemocaoCODBOLabel.Location = New System.Drawing.Point(66, 430)
        Me.eficienciaDeRemocaoCODBOLabel.Name = "eficienciaDeRemocaoCODBOLabel"
        Me.eficienciaDeRemocaoCODBOLabel.Size = New System.Drawing.Size(95, 26)
        Me.eficienciaDeRemocaoCODBOLabel.TabIndex = 17
        Me.eficienciaDeRemocaoCODBOLabel.Text = "Eficiência de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remoção - COdbo"
        Me.eficienciaDeRemocaoCODBOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'eficienciaDeRemocaoCODBOComboBox
        '
        Me.eficienciaDeRemocaoCODBOComboBox.Enabled = False
        Me.eficienciaDeRemocaoCODBOComboBox.FormattingEnabled = True
        Me.eficienciaDeRemocaoCODBOComboBox.Items.AddRange(New Object() {"Selecione", "0 - 74%", "75 - 85%", "86 - 100%"})
        Me.eficienciaDeRemocaoCODBOComboBox.Location = New System.Drawing.Point(170, 430)
        Me.eficienciaDeRemocaoCODBOComboBox.Name = "eficienciaDeRemocaoCODBOComboBox"
        Me.eficienciaDeRemocaoCODBOComboBox.Size = New System.Drawing.Size(89, 21)
        Me.eficienciaDeRemocaoCODBOComboBox.TabIndex = 18
        Me.eficienciaDeRemocaoCODBOComboBox.Text = "Selecione"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.JanelasToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(740, 24)
        Me.MenuStrip1.TabIndex = 104
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.arquivoGerarRelatorioToolStripMenuItem, Me.ToolStripSeparator1, Me.arquivoFecharToolStripMenuItem, Me.arquivoSairToolStripMenuItem})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ArquivoToolStripMenuItem.Text = "Arquivo"
        '
        'arquivoGerarRelatorioToolStripMenuItem
        '
        Me.arquivoGerarRelatorioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.arquivoGerarRelatorioSalvarToolStripMenuItem})
        Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        Me.arquivoGerarRelatorioToolStripMenuItem.Name = "arquivoGerarRelatorioToolStripMenuItem"
        Me.arquivoGerarRelatorioToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.arquivoGerarRelatorioToolStripMenuItem.Text = "Gerar Relatório"
        '
        'arquivoGerarRelatorioSalvarToolStripMenuItem
        '
        Me.arquivoGerarRelatorioSalvarToolStripMenuItem.Name = "arquivoGerarRelatorioSalvarToolStripMenuItem"
        Me.arquivoGerarRelatorioSalvarToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.arquivoGerarRelatorioSalvarToolStripMenuItem.Text = "Salvar"
        '
        'arquivoFecharToolStripMenuItem
        '
        Me.arquivoFecharToolStripMenuItem.Name = "arquivoFecharToolStripMenuItem"
        Me.arquivoFecharToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.arquivoFecharToolStripMenuItem.Text = "Fechar"
        '
        'arquivoSairToolStripMenuItem
        '
        Me.arquivoSairToolStripMenuItem.Name = "arquivoSairToolStripMenuItem"
        Me.arquivoSairToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.arquivoSairToolStripMenuItem.Text = "Sair"
        '
        'JanelasToolStripMenuItem
        '
        Me.JanelasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.janelasInicioToolStripMenuItem, Me.ToolStripSeparator4, Me.janelasMetologiaVigenteToolStripMenuItem, Me.janelasNovaMetodologiaToolStripMenuItem, Me.janelasMetodologiaDeOutrasBaciasToolStripMenuItem})
        Me.JanelasToolStripMenuItem.Name = "JanelasToolStripMenuItem"
        Me.JanelasToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.JanelasToolStripMenuItem.Text = "Janelas"
        '
        'janelasInicioToolStripMenuItem
        '
        Me.janelasInicioToolStripMenuItem.Name = "janelasInicioToolStripMenuItem"
        Me.janelasInicioToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.janelasInicioToolStripMenuItem.Text = "Início"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(170, 6)
        '
        'janelasMetologiaVigenteToolStripMenuItem
        '
        Me.janelasMetologiaVigenteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem, Me.janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem})
        Me.janelasMetologiaVigenteToolStripMenuItem.Name = "janelasMetologiaVigenteToolStripMenuItem"
        Me.janelasMetologiaVigenteToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.janelasMetologiaVigenteToolStripMenuItem.Text = "Metologia Vigente"
        '
        'janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem
        '
        Me.janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem, Me.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem})
        Me.janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem.Name = "janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem"
        Me.janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem.Text = "Parâmetros Predefinidos"
        '
        'janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem
        '
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Name = "janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem"
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Text = "Uso Interno"
        '
        'janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem
        '
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Name = "janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem"
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Text = "Uso Externo"
        '
        'janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem
        '
        Me.janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem, Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem})
        Me.janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem.Name = "janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem"
        Me.janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem.Text = "Parâmetros Personalizados"
        '
        'janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem
        '
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Name = "janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem"
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Text = "Uso Interno"
        '
        'janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem
        '
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Name = "janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem"
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Text = "Uso Externo"
        '
        'janelasNovaMetodologiaToolStripMenuItem
        '
        Me.janelasNovaMetodologiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.janelasNovaMetodologiaUsoInternoToolStripMenuItem, Me.janelasNovaMetodologiaPCHToolStripMenuItem, Me.janelasNovaMetodologiaTransposiçãoToolStripMenuItem})
        Me.janelasNovaMetodologiaToolStripMenuItem.Name = "janelasNovaMetodologiaToolStripMenuItem"
        Me.janelasNovaMetodologiaToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.janelasNovaMetodologiaToolStripMenuItem.Text = "Nova Metodologia"
        '
        'janelasNovaMetodologiaUsoInternoToolStripMenuItem
        '
        Me.janelasNovaMetodologiaUsoInternoToolStripMenuItem.Name = "janelasNovaMetodologiaUsoInternoToolStripMenuItem"
        Me.janelasNovaMetodologiaUsoInternoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.janelasNovaMetodologiaUsoInternoToolStripMenuItem.Text = "Uso Interno"
        '
        'janelasNovaMetodologiaPCHToolStripMenuItem
        '
        Me.janelasNovaMetodologiaPCHToolStripMenuItem.Name = "janelasNovaMetodologiaPCHToolStripMenuItem"
        Me.janelasNovaMetodologiaPCHToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.janelasNovaMetodologiaPCHToolStripMenuItem.Text = "PCH"
        '
        'janelasNovaMetodologiaTransposiçãoToolStripMenuItem
        '
        Me.janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Name = "janelasNovaMetodologiaTransposiçãoToolStripMenuItem"
        Me.janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Text = "Transposição"
        '
        'janelasMetodologiaDeOutrasBaciasToolStripMenuItem
        '
        Me.janelasMetodologiaDeOutrasBaciasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.janelasOutrasBaciasParanaíbaToolStripMenuItem})
        Me.janelasMetodologiaDeOutrasBaciasToolStripMenuItem.Name = "janelasMetodologiaDeOutrasBaciasToolStripMenuItem"
        Me.janelasMetodologiaDeOutrasBaciasToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.janelasMetodologiaDeOutrasBaciasToolStripMenuItem.Text = "Outras Bacias"
        '
        'janelasOutrasBaciasParanaíbaToolStripMenuItem
        '
        Me.janelasOutrasBaciasParanaíbaToolStripMenuItem.Name = "janelasOutrasBaciasParanaíbaToolStripMenuItem"
        Me.janelasOutrasBaciasParanaíbaToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.janelasOutrasBaciasParanaíbaToolStripMenuItem.Text = "Bacia do Paranaíba"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ajudaManualDoUsuárioToolStripMenuItem, Me.SobreOSiCUAToolStripMenuItem, Me.ajudaContratosToolStripMenuItem, Me.ToolStripSeparator3, Me.ajudaSobreSiCUAToolStripMenuItem})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.AjudaToolStripMenuItem.Text = "Ajuda"
        '
        'ajudaManualDoUsuárioToolStripMenuItem
        '
        Me.ajudaManualDoUsuárioToolStripMenuItem.Enabled = False
        Me.ajudaManualDoUsuárioToolStripMenuItem.Name = "ajudaManualDoUsuárioToolStripMenuItem"
        Me.ajudaManualDoUsuárioToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ajudaManualDoUsuárioToolStripMenuItem.Text = "Manual do usuário"
        Me.ajudaManualDoUsuárioToolStripMenuItem.Visible = False
        '
        'SobreOSiCUAToolStripMenuItem
        '
        Me.SobreOSiCUAToolStripMenuItem.Name = "SobreOSiCUAToolStripMenuItem"
        Me.SobreOSiCUAToolStripMenuItem.Size = New System.Drawing.Size(186, 6)
        Me.SobreOSiCUAToolStripMenuItem.Visible = False
        '
        'ajudaContratosToolStripMenuItem
        '
        Me.ajudaContratosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Produto01ToolStripMenuItem, Me.Produto02ToolStripMenuItem, Me.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem, Me.Produto04SimuladorDaCobrançaToolStripMenuItem})
        Me.ajudaContratosToolStripMenuItem.Name = "ajudaContratosToolStripMenuItem"
        Me.ajudaContratosToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ajudaContratosToolStripMenuItem.Text = "Produtos do Contrato"
        '
        'Produto01ToolStripMenuItem
        '
        Me.Produto01ToolStripMenuItem.Name = "Produto01ToolStripMenuItem"
        Me.Produto01ToolStripMenuItem.Size = New System.Drawing.Size(392, 22)
        Me.Produto01ToolStripMenuItem.Text = "Produto 01 - Revisão sobre Metologias de Cobrança"
        '
        'Produto02ToolStripMenuItem
        '
        Me.Produto02ToolStripMenuItem.Name = "Produto02ToolStripMenuItem"
        Me.Produto02ToolStripMenuItem.Size = New System.Drawing.Size(392, 22)
        Me.Produto02ToolStripMenuItem.Text = "Produto 02 - Aperfeiçoamento da Metodologia de Cobrança"
        '
        'Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem
        '
        Me.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Name = "Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem"
        Me.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Size = New System.Drawing.Size(392, 22)
        Me.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Text = "Produto 03 - Simulação e Avaliação dos Impactos"
        '
        'Produto04SimuladorDaCobrançaToolStripMenuItem
        '
        Me.Produto04SimuladorDaCobrançaToolStripMenuItem.Name = "Produto04SimuladorDaCobrançaToolStripMenuItem"
        Me.Produto04SimuladorDaCobrançaToolStripMenuItem.Size = New System.Drawing.Size(392, 22)
        Me.Produto04SimuladorDaCobrançaToolStripMenuItem.Text = "Produto 04 - Simulador da Cobrança"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(186, 6)
        '
        'ajudaSobreSiCUAToolStripMenuItem
        '
        Me.ajudaSobreSiCUAToolStripMenuItem.Name = "ajudaSobreSiCUAToolStripMenuItem"
        Me.ajudaSobreSiCUAToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ajudaSobreSiCUAToolStripMenuItem.Text = "Sobre o SiCUA - BHSF"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        '_01_03_01__00_BaciaDoParanaiba
        '
        Me.AcceptButton = Me.btt_Calcular
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 561)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.eficienciaDeRemocaoCODBOComboBox)
        Me.Controls.Add(Me.eficienciaDeRemocaoCODBOLabel)
        Me.Controls.Add(Me.cargaAnualDeDBOTextBox)
        Me.Controls.Add(Me.cargaAnualDeDBOLabel)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoMedidoTextBox)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoOutorgadoTextBox)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoMedidoLabel)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoOutorgadoLabel)
        Me.Controls.Add(Me.industriaEMineracaoPanel)
        Me.Controls.Add(Me.anoBaseDeProgressaoComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_ValorCobradoTotal)
        Me.Controls.Add(Me.lbl_ValorTotal)
        Me.Controls.Add(Me.lbl_ValorCobradoLancamento)
        Me.Controls.Add(Me.lbl_ValorLanc)
        Me.Controls.Add(Me.lbl_ValorCobradoCaptacao)
        Me.Controls.Add(Me.lbl_ValorCap)
        Me.Controls.Add(Me.indiceDePerdasPanel)
        Me.Controls.Add(Me.reservatorioPanel)
        Me.Controls.Add(Me.cmbx_ClasseCorpoHidrico)
        Me.Controls.Add(Me.lbl_ClasseCorpoHidrico)
        Me.Controls.Add(Me.cmbx_TipoUsuario)
        Me.Controls.Add(Me.lbl_TipoUsuario)
        Me.Controls.Add(Me.lvl_DesenvolvidoPor)
        Me.Controls.Add(Me.fig_EVTANIX)
        Me.Controls.Add(Me.fig_DORREFEN)
        Me.Controls.Add(Me.fig_DALVEBEX)
        Me.Controls.Add(Me.lbl_ValorCobrado)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbl_Titulo)
        Me.Controls.Add(Me.btt_Calcular)
        Me.Controls.Add(Me.PictureBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 600)
        Me.MinimumSize = New System.Drawing.Size(756, 600)
        Me.Name = "_01_03_01__00_BaciaDoParanaiba"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SiCUA - BHSF (Metodologia de Outras Bacias >>> Bacia do Paranaíba)"
        CType(Me.fig_EVTANIX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.reservatorioPanel.ResumeLayout(False)
        Me.reservatorioPanel.PerformLayout()
        Me.indiceDePerdasPanel.ResumeLayout(False)
        Me.indiceDePerdasPanel.PerformLayout()
        CType(Me.indiceDePerdasNaDistribuicao2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.indiceDePerdasNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.industriaEMineracaoPanel.ResumeLayout(False)
        Me.industriaEMineracaoPanel.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
