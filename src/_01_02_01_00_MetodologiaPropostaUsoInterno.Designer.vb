Partial Class _01_02_01_00_MetodologiaPropostaUsoInterno
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_02_01_00_MetodologiaPropostaUsoInterno))
        Me.volumeAnualDeDiluicaoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeLancamentoOutorgadoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeDiluicaoLabel = New System.Windows.Forms.Label()
        Me.volumeAnualDeLancamentoOutorgadoLabel = New System.Windows.Forms.Label()
        Me.volumeAnualDeCaptacaoMedidoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeCaptacaoOutorgadoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeCaptacaoMedidoLabel = New System.Windows.Forms.Label()
        Me.volumeAnualDeCaptacaoOutorgadoLabel = New System.Windows.Forms.Label()
        Me.anoBaseComboBox = New System.Windows.Forms.ComboBox()
        Me.anoBaseLabel = New System.Windows.Forms.Label()
        Me.resultadoDoValorCobradoTotalLabel = New System.Windows.Forms.Label()
        Me.valorCobradoTotalLabel = New System.Windows.Forms.Label()
        Me.resultadoDoValorCobradoDeLacamentoLabel = New System.Windows.Forms.Label()
        Me.valorCobradoDeLancamentoLabel = New System.Windows.Forms.Label()
        Me.resultadoDoValorCobradoDeCaptacaoLabel = New System.Windows.Forms.Label()
        Me.valorCobradoDeCaptacaoLabel = New System.Windows.Forms.Label()
        Me.classeDoCorpoHidricoComboBox = New System.Windows.Forms.ComboBox()
        Me.classeDoCorpoHidricoLabel = New System.Windows.Forms.Label()
        Me.tipoDoUsuarioComboBox = New System.Windows.Forms.ComboBox()
        Me.tipoDoUsuarioLabel = New System.Windows.Forms.Label()
        Me.lvl_DesenvolvidoPor = New System.Windows.Forms.Label()
        Me.welteRenPictureBox = New System.Windows.Forms.PictureBox()
        Me.DORREFENPictureBox = New System.Windows.Forms.PictureBox()
        Me.VeldaNorPictureBox = New System.Windows.Forms.PictureBox()
        Me.valorCobradoLabel = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tituloLabel = New System.Windows.Forms.Label()
        Me.calcularButton = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.volumeAnualIndiponivelTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualIndisponivelLabel = New System.Windows.Forms.Label()
        Me.industriaPanel = New System.Windows.Forms.Panel()
        Me.indiceDeAguaDeReusoComboBox = New System.Windows.Forms.ComboBox()
        Me.indiceDeAguaDeReusoLabel = New System.Windows.Forms.Label()
        Me.indiceDeReutilizacaoDeAguaComboBox = New System.Windows.Forms.ComboBox()
        Me.indiceDeReutulizacaoDeAguaLabel = New System.Windows.Forms.Label()
        Me.saneamentoPanel = New System.Windows.Forms.Panel()
        Me.consumoPerCapitaTextBox = New System.Windows.Forms.TextBox()
        Me.consumoPerCapitaLabel = New System.Windows.Forms.Label()
        Me.naoRadioButton = New System.Windows.Forms.RadioButton()
        Me.simRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.indiceDePerdasNaDistribuicaoTextBox = New System.Windows.Forms.TextBox()
        Me.indiceDePerdasNoFaturamentoTextBox = New System.Windows.Forms.TextBox()
        Me.indiceDePerdasNoFaturamentoLabel = New System.Windows.Forms.Label()
        Me.indiceDePerdasNaDistribuicaoLabel = New System.Windows.Forms.Label()
        Me.irrigacaoPanel = New System.Windows.Forms.Panel()
        Me.naoManejoRadioButton = New System.Windows.Forms.RadioButton()
        Me.simManejoRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tipoDeCultivoComboBox = New System.Windows.Forms.ComboBox()
        Me.tipoDeCultivoLabel = New System.Windows.Forms.Label()
        Me.metodoDeIrrigacaoComboBox = New System.Windows.Forms.ComboBox()
        Me.metodoDeIrrigacaoLabel = New System.Windows.Forms.Label()
        Me.usoRuralPanel = New System.Windows.Forms.Panel()
        Me.simRuralRadioButton = New System.Windows.Forms.RadioButton()
        Me.naoRuralRadioButton = New System.Windows.Forms.RadioButton()
        Me.reservatorioPrivadoLabel = New System.Windows.Forms.Label()
        Me.gerarRelatorioButton = New System.Windows.Forms.Button()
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
        Me.Produto03ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produto04SimuladorDaCobrançaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ajudaSobreSiCUAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.resultadoValorCobradoDeConsumoLabel = New System.Windows.Forms.Label()
        Me.valorCobradoDeConsumoLabel = New System.Windows.Forms.Label()
        Me.volumeAnualDeConsumoTextBox = New System.Windows.Forms.TextBox()
        Me.volumeAnualDeConsumoLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.welteRenPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DORREFENPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeldaNorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.industriaPanel.SuspendLayout()
        Me.saneamentoPanel.SuspendLayout()
        Me.irrigacaoPanel.SuspendLayout()
        Me.usoRuralPanel.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'volumeAnualDeDiluicaoTextBox
        '
        Me.volumeAnualDeDiluicaoTextBox.Enabled = False
        Me.volumeAnualDeDiluicaoTextBox.Location = New System.Drawing.Point(149, 387)
        Me.volumeAnualDeDiluicaoTextBox.MaxLength = 12
        Me.volumeAnualDeDiluicaoTextBox.Name = "volumeAnualDeDiluicaoTextBox"
        Me.volumeAnualDeDiluicaoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeDiluicaoTextBox.TabIndex = 15
        Me.volumeAnualDeDiluicaoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualDeLancamentoOutorgadoTextBox
        '
        Me.volumeAnualDeLancamentoOutorgadoTextBox.Enabled = False
        Me.volumeAnualDeLancamentoOutorgadoTextBox.Location = New System.Drawing.Point(149, 353)
        Me.volumeAnualDeLancamentoOutorgadoTextBox.MaxLength = 12
        Me.volumeAnualDeLancamentoOutorgadoTextBox.Name = "volumeAnualDeLancamentoOutorgadoTextBox"
        Me.volumeAnualDeLancamentoOutorgadoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeLancamentoOutorgadoTextBox.TabIndex = 13
        Me.volumeAnualDeLancamentoOutorgadoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualDeDiluicaoLabel
        '
        Me.volumeAnualDeDiluicaoLabel.AutoSize = True
        Me.volumeAnualDeDiluicaoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeDiluicaoLabel.Location = New System.Drawing.Point(50, 383)
        Me.volumeAnualDeDiluicaoLabel.Name = "volumeAnualDeDiluicaoLabel"
        Me.volumeAnualDeDiluicaoLabel.Size = New System.Drawing.Size(88, 26)
        Me.volumeAnualDeDiluicaoLabel.TabIndex = 14
        Me.volumeAnualDeDiluicaoLabel.Text = "Volume Anual de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diluição (m³/ano)"
        Me.volumeAnualDeDiluicaoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'volumeAnualDeLancamentoOutorgadoLabel
        '
        Me.volumeAnualDeLancamentoOutorgadoLabel.AutoSize = True
        Me.volumeAnualDeLancamentoOutorgadoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeLancamentoOutorgadoLabel.Location = New System.Drawing.Point(41, 349)
        Me.volumeAnualDeLancamentoOutorgadoLabel.Name = "volumeAnualDeLancamentoOutorgadoLabel"
        Me.volumeAnualDeLancamentoOutorgadoLabel.Size = New System.Drawing.Size(109, 26)
        Me.volumeAnualDeLancamentoOutorgadoLabel.TabIndex = 12
        Me.volumeAnualDeLancamentoOutorgadoLabel.Text = "Volume Anual de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lançamento (m³/ano)"
        Me.volumeAnualDeLancamentoOutorgadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'volumeAnualDeCaptacaoMedidoTextBox
        '
        Me.volumeAnualDeCaptacaoMedidoTextBox.Enabled = False
        Me.volumeAnualDeCaptacaoMedidoTextBox.Location = New System.Drawing.Point(149, 319)
        Me.volumeAnualDeCaptacaoMedidoTextBox.MaxLength = 12
        Me.volumeAnualDeCaptacaoMedidoTextBox.Name = "volumeAnualDeCaptacaoMedidoTextBox"
        Me.volumeAnualDeCaptacaoMedidoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeCaptacaoMedidoTextBox.TabIndex = 11
        Me.volumeAnualDeCaptacaoMedidoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.volumeAnualDeCaptacaoMedidoTextBox, "- Se não houver medição, entre com ""0,00"" (m³/ano).")
        '
        'volumeAnualDeCaptacaoOutorgadoTextBox
        '
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Enabled = False
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Location = New System.Drawing.Point(149, 285)
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.MaxLength = 12
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Name = "volumeAnualDeCaptacaoOutorgadoTextBox"
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.TabIndex = 9
        Me.volumeAnualDeCaptacaoOutorgadoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualDeCaptacaoMedidoLabel
        '
        Me.volumeAnualDeCaptacaoMedidoLabel.AutoSize = True
        Me.volumeAnualDeCaptacaoMedidoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeCaptacaoMedidoLabel.Location = New System.Drawing.Point(39, 315)
        Me.volumeAnualDeCaptacaoMedidoLabel.Name = "volumeAnualDeCaptacaoMedidoLabel"
        Me.volumeAnualDeCaptacaoMedidoLabel.Size = New System.Drawing.Size(118, 26)
        Me.volumeAnualDeCaptacaoMedidoLabel.TabIndex = 10
        Me.volumeAnualDeCaptacaoMedidoLabel.Text = "Volume Anual de Capt. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medido (m³/ano)"
        Me.volumeAnualDeCaptacaoMedidoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'volumeAnualDeCaptacaoOutorgadoLabel
        '
        Me.volumeAnualDeCaptacaoOutorgadoLabel.AutoSize = True
        Me.volumeAnualDeCaptacaoOutorgadoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Location = New System.Drawing.Point(39, 281)
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Name = "volumeAnualDeCaptacaoOutorgadoLabel"
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Size = New System.Drawing.Size(118, 26)
        Me.volumeAnualDeCaptacaoOutorgadoLabel.TabIndex = 8
        Me.volumeAnualDeCaptacaoOutorgadoLabel.Text = "Volume Anual de Capt. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Outorgado (m³/ano)"
        Me.volumeAnualDeCaptacaoOutorgadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'anoBaseComboBox
        '
        Me.anoBaseComboBox.Enabled = False
        Me.anoBaseComboBox.FormattingEnabled = True
        Me.anoBaseComboBox.Items.AddRange(New Object() {"Selecione", "2017", "2018", "2019", "2020", "2021"})
        Me.anoBaseComboBox.Location = New System.Drawing.Point(149, 250)
        Me.anoBaseComboBox.Name = "anoBaseComboBox"
        Me.anoBaseComboBox.Size = New System.Drawing.Size(89, 21)
        Me.anoBaseComboBox.TabIndex = 7
        Me.anoBaseComboBox.Text = "Selecione"
        '
        'anoBaseLabel
        '
        Me.anoBaseLabel.AutoSize = True
        Me.anoBaseLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.anoBaseLabel.Location = New System.Drawing.Point(72, 254)
        Me.anoBaseLabel.Name = "anoBaseLabel"
        Me.anoBaseLabel.Size = New System.Drawing.Size(53, 13)
        Me.anoBaseLabel.TabIndex = 6
        Me.anoBaseLabel.Text = "Ano Base"
        Me.anoBaseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultadoDoValorCobradoTotalLabel
        '
        Me.resultadoDoValorCobradoTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.resultadoDoValorCobradoTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.resultadoDoValorCobradoTotalLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultadoDoValorCobradoTotalLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resultadoDoValorCobradoTotalLabel.Location = New System.Drawing.Point(522, 460)
        Me.resultadoDoValorCobradoTotalLabel.Name = "resultadoDoValorCobradoTotalLabel"
        Me.resultadoDoValorCobradoTotalLabel.Size = New System.Drawing.Size(156, 20)
        Me.resultadoDoValorCobradoTotalLabel.TabIndex = 29
        Me.resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
        Me.resultadoDoValorCobradoTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valorCobradoTotalLabel
        '
        Me.valorCobradoTotalLabel.AutoSize = True
        Me.valorCobradoTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.valorCobradoTotalLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valorCobradoTotalLabel.Location = New System.Drawing.Point(522, 436)
        Me.valorCobradoTotalLabel.Name = "valorCobradoTotalLabel"
        Me.valorCobradoTotalLabel.Size = New System.Drawing.Size(60, 19)
        Me.valorCobradoTotalLabel.TabIndex = 28
        Me.valorCobradoTotalLabel.Text = "TOTAL :"
        Me.valorCobradoTotalLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'resultadoDoValorCobradoDeLacamentoLabel
        '
        Me.resultadoDoValorCobradoDeLacamentoLabel.BackColor = System.Drawing.Color.Transparent
        Me.resultadoDoValorCobradoDeLacamentoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.resultadoDoValorCobradoDeLacamentoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resultadoDoValorCobradoDeLacamentoLabel.Location = New System.Drawing.Point(522, 409)
        Me.resultadoDoValorCobradoDeLacamentoLabel.Name = "resultadoDoValorCobradoDeLacamentoLabel"
        Me.resultadoDoValorCobradoDeLacamentoLabel.Size = New System.Drawing.Size(156, 20)
        Me.resultadoDoValorCobradoDeLacamentoLabel.TabIndex = 27
        Me.resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
        Me.resultadoDoValorCobradoDeLacamentoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valorCobradoDeLancamentoLabel
        '
        Me.valorCobradoDeLancamentoLabel.AutoSize = True
        Me.valorCobradoDeLancamentoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.valorCobradoDeLancamentoLabel.Location = New System.Drawing.Point(522, 392)
        Me.valorCobradoDeLancamentoLabel.Name = "valorCobradoDeLancamentoLabel"
        Me.valorCobradoDeLancamentoLabel.Size = New System.Drawing.Size(72, 13)
        Me.valorCobradoDeLancamentoLabel.TabIndex = 26
        Me.valorCobradoDeLancamentoLabel.Text = "Lançamento :"
        Me.valorCobradoDeLancamentoLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'resultadoDoValorCobradoDeCaptacaoLabel
        '
        Me.resultadoDoValorCobradoDeCaptacaoLabel.BackColor = System.Drawing.Color.Transparent
        Me.resultadoDoValorCobradoDeCaptacaoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.resultadoDoValorCobradoDeCaptacaoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resultadoDoValorCobradoDeCaptacaoLabel.Location = New System.Drawing.Point(522, 327)
        Me.resultadoDoValorCobradoDeCaptacaoLabel.Name = "resultadoDoValorCobradoDeCaptacaoLabel"
        Me.resultadoDoValorCobradoDeCaptacaoLabel.Size = New System.Drawing.Size(156, 20)
        Me.resultadoDoValorCobradoDeCaptacaoLabel.TabIndex = 25
        Me.resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
        Me.resultadoDoValorCobradoDeCaptacaoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valorCobradoDeCaptacaoLabel
        '
        Me.valorCobradoDeCaptacaoLabel.AutoSize = True
        Me.valorCobradoDeCaptacaoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.valorCobradoDeCaptacaoLabel.Location = New System.Drawing.Point(522, 310)
        Me.valorCobradoDeCaptacaoLabel.Name = "valorCobradoDeCaptacaoLabel"
        Me.valorCobradoDeCaptacaoLabel.Size = New System.Drawing.Size(59, 13)
        Me.valorCobradoDeCaptacaoLabel.TabIndex = 24
        Me.valorCobradoDeCaptacaoLabel.Text = "Captação :"
        '
        'classeDoCorpoHidricoComboBox
        '
        Me.classeDoCorpoHidricoComboBox.Enabled = False
        Me.classeDoCorpoHidricoComboBox.FormattingEnabled = True
        Me.classeDoCorpoHidricoComboBox.Items.AddRange(New Object() {"Selecione", "Especial", "Classe I", "Classe II", "Classe III", "Classe IV"})
        Me.classeDoCorpoHidricoComboBox.Location = New System.Drawing.Point(149, 217)
        Me.classeDoCorpoHidricoComboBox.Name = "classeDoCorpoHidricoComboBox"
        Me.classeDoCorpoHidricoComboBox.Size = New System.Drawing.Size(89, 21)
        Me.classeDoCorpoHidricoComboBox.TabIndex = 5
        Me.classeDoCorpoHidricoComboBox.Text = "Selecione"
        '
        'classeDoCorpoHidricoLabel
        '
        Me.classeDoCorpoHidricoLabel.AutoSize = True
        Me.classeDoCorpoHidricoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.classeDoCorpoHidricoLabel.Location = New System.Drawing.Point(51, 213)
        Me.classeDoCorpoHidricoLabel.Name = "classeDoCorpoHidricoLabel"
        Me.classeDoCorpoHidricoLabel.Size = New System.Drawing.Size(85, 26)
        Me.classeDoCorpoHidricoLabel.TabIndex = 4
        Me.classeDoCorpoHidricoLabel.Text = "Classe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Corpo Hídrico) :"
        Me.classeDoCorpoHidricoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tipoDoUsuarioComboBox
        '
        Me.tipoDoUsuarioComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.tipoDoUsuarioComboBox.FormattingEnabled = True
        Me.tipoDoUsuarioComboBox.Items.AddRange(New Object() {"Selecione", "Aquicultura", "Criação Animal", "Indústria", "Irrigação", "Mineração", "Saneamento", "Outros"})
        Me.tipoDoUsuarioComboBox.Location = New System.Drawing.Point(149, 188)
        Me.tipoDoUsuarioComboBox.Name = "tipoDoUsuarioComboBox"
        Me.tipoDoUsuarioComboBox.Size = New System.Drawing.Size(89, 21)
        Me.tipoDoUsuarioComboBox.TabIndex = 3
        Me.tipoDoUsuarioComboBox.Text = "Selecione"
        '
        'tipoDoUsuarioLabel
        '
        Me.tipoDoUsuarioLabel.AutoSize = True
        Me.tipoDoUsuarioLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tipoDoUsuarioLabel.Location = New System.Drawing.Point(57, 191)
        Me.tipoDoUsuarioLabel.Name = "tipoDoUsuarioLabel"
        Me.tipoDoUsuarioLabel.Size = New System.Drawing.Size(73, 13)
        Me.tipoDoUsuarioLabel.TabIndex = 2
        Me.tipoDoUsuarioLabel.Text = "Tipo Usuário :"
        Me.tipoDoUsuarioLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvl_DesenvolvidoPor
        '
        Me.lvl_DesenvolvidoPor.AutoSize = True
        Me.lvl_DesenvolvidoPor.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lvl_DesenvolvidoPor.Location = New System.Drawing.Point(536, 526)
        Me.lvl_DesenvolvidoPor.Name = "lvl_DesenvolvidoPor"
        Me.lvl_DesenvolvidoPor.Size = New System.Drawing.Size(93, 13)
        Me.lvl_DesenvolvidoPor.TabIndex = 1
        Me.lvl_DesenvolvidoPor.Text = "Desenvolvido por:"
        Me.lvl_DesenvolvidoPor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'welteRenPictureBox
        '
        Me.welteRenPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.welteRenPictureBox.Image = CType(resources.GetObject("welteRenPictureBox.Image"), System.Drawing.Image)
        Me.welteRenPictureBox.Location = New System.Drawing.Point(539, 542)
        Me.welteRenPictureBox.Name = "welteRenPictureBox"
        Me.welteRenPictureBox.Size = New System.Drawing.Size(144, 45)
        Me.welteRenPictureBox.TabIndex = 133
        Me.welteRenPictureBox.TabStop = False
        '
        'DORREFENPictureBox
        '
        Me.DORREFENPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.DORREFENPictureBox.Image = CType(resources.GetObject("DORREFENPictureBox.Image"), System.Drawing.Image)
        Me.DORREFENPictureBox.Location = New System.Drawing.Point(57, 99)
        Me.DORREFENPictureBox.Name = "DORREFENPictureBox"
        Me.DORREFENPictureBox.Size = New System.Drawing.Size(100, 75)
        Me.DORREFENPictureBox.TabIndex = 134
        Me.DORREFENPictureBox.TabStop = False
        '
        'VeldaNorPictureBox
        '
        Me.VeldaNorPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.VeldaNorPictureBox.Image = CType(resources.GetObject("VeldaNorPictureBox.Image"), System.Drawing.Image)
        Me.VeldaNorPictureBox.Location = New System.Drawing.Point(589, 98)
        Me.VeldaNorPictureBox.Name = "VeldaNorPictureBox"
        Me.VeldaNorPictureBox.Size = New System.Drawing.Size(91, 76)
        Me.VeldaNorPictureBox.TabIndex = 135
        Me.VeldaNorPictureBox.TabStop = False
        '
        'valorCobradoLabel
        '
        Me.valorCobradoLabel.AutoSize = True
        Me.valorCobradoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.valorCobradoLabel.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valorCobradoLabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.valorCobradoLabel.Location = New System.Drawing.Point(503, 271)
        Me.valorCobradoLabel.Name = "valorCobradoLabel"
        Me.valorCobradoLabel.Size = New System.Drawing.Size(192, 36)
        Me.valorCobradoLabel.TabIndex = 23
        Me.valorCobradoLabel.Text = "VALORES DE COBRANÇA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIMULADOS"
        Me.valorCobradoLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox3.Location = New System.Drawing.Point(497, 184)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(205, 338)
        Me.PictureBox3.TabIndex = 137
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(38, 184)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(205, 377)
        Me.PictureBox1.TabIndex = 136
        Me.PictureBox1.TabStop = False
        '
        'tituloLabel
        '
        Me.tituloLabel.AutoSize = True
        Me.tituloLabel.BackColor = System.Drawing.Color.Transparent
        Me.tituloLabel.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tituloLabel.Location = New System.Drawing.Point(59, 24)
        Me.tituloLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.tituloLabel.Name = "tituloLabel"
        Me.tituloLabel.Size = New System.Drawing.Size(623, 66)
        Me.tituloLabel.TabIndex = 0
        Me.tituloLabel.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do Rio Sã" &
    "o Francisco"
        Me.tituloLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'calcularButton
        '
        Me.calcularButton.Enabled = False
        Me.calcularButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcularButton.Location = New System.Drawing.Point(324, 134)
        Me.calcularButton.Name = "calcularButton"
        Me.calcularButton.Size = New System.Drawing.Size(92, 40)
        Me.calcularButton.TabIndex = 22
        Me.calcularButton.Text = "CALCULAR"
        Me.calcularButton.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox4.Location = New System.Drawing.Point(249, 184)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(242, 338)
        Me.PictureBox4.TabIndex = 138
        Me.PictureBox4.TabStop = False
        '
        'volumeAnualIndiponivelTextBox
        '
        Me.volumeAnualIndiponivelTextBox.Enabled = False
        Me.volumeAnualIndiponivelTextBox.Location = New System.Drawing.Point(149, 421)
        Me.volumeAnualIndiponivelTextBox.MaxLength = 12
        Me.volumeAnualIndiponivelTextBox.Name = "volumeAnualIndiponivelTextBox"
        Me.volumeAnualIndiponivelTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualIndiponivelTextBox.TabIndex = 17
        Me.volumeAnualIndiponivelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualIndisponivelLabel
        '
        Me.volumeAnualIndisponivelLabel.AutoSize = True
        Me.volumeAnualIndisponivelLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualIndisponivelLabel.Location = New System.Drawing.Point(41, 417)
        Me.volumeAnualIndisponivelLabel.Name = "volumeAnualIndisponivelLabel"
        Me.volumeAnualIndisponivelLabel.Size = New System.Drawing.Size(108, 26)
        Me.volumeAnualIndisponivelLabel.TabIndex = 16
        Me.volumeAnualIndisponivelLabel.Text = "Volume Anual " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Indisponível (m³/ano)"
        Me.volumeAnualIndisponivelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'industriaPanel
        '
        Me.industriaPanel.BackColor = System.Drawing.Color.LightGray
        Me.industriaPanel.Controls.Add(Me.indiceDeAguaDeReusoComboBox)
        Me.industriaPanel.Controls.Add(Me.indiceDeAguaDeReusoLabel)
        Me.industriaPanel.Controls.Add(Me.indiceDeReutilizacaoDeAguaComboBox)
        Me.industriaPanel.Controls.Add(Me.indiceDeReutulizacaoDeAguaLabel)
        Me.industriaPanel.Enabled = False
        Me.industriaPanel.Location = New System.Drawing.Point(43, 481)
        Me.industriaPanel.Name = "industriaPanel"
        Me.industriaPanel.Size = New System.Drawing.Size(195, 72)
        Me.industriaPanel.TabIndex = 18
        '
        'indiceDeAguaDeReusoComboBox
        '
        Me.indiceDeAguaDeReusoComboBox.Enabled = False
        Me.indiceDeAguaDeReusoComboBox.FormattingEnabled = True
        Me.indiceDeAguaDeReusoComboBox.Items.AddRange(New Object() {"Selecione", "0 - 20%", "21 - 40%", "41 - 60%", "61 - 80%", "81 - 100%"})
        Me.indiceDeAguaDeReusoComboBox.Location = New System.Drawing.Point(106, 40)
        Me.indiceDeAguaDeReusoComboBox.Name = "indiceDeAguaDeReusoComboBox"
        Me.indiceDeAguaDeReusoComboBox.Size = New System.Drawing.Size(81, 21)
        Me.indiceDeAguaDeReusoComboBox.TabIndex = 3
        Me.indiceDeAguaDeReusoComboBox.Text = "Selecione"
        '
        'indiceDeAguaDeReusoLabel
        '
        Me.indiceDeAguaDeReusoLabel.AutoSize = True
        Me.indiceDeAguaDeReusoLabel.Location = New System.Drawing.Point(8, 36)
        Me.indiceDeAguaDeReusoLabel.Name = "indiceDeAguaDeReusoLabel"
        Me.indiceDeAguaDeReusoLabel.Size = New System.Drawing.Size(81, 26)
        Me.indiceDeAguaDeReusoLabel.TabIndex = 2
        Me.indiceDeAguaDeReusoLabel.Text = "Índice de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Água de Reuso"
        Me.indiceDeAguaDeReusoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'indiceDeReutilizacaoDeAguaComboBox
        '
        Me.indiceDeReutilizacaoDeAguaComboBox.Enabled = False
        Me.indiceDeReutilizacaoDeAguaComboBox.FormattingEnabled = True
        Me.indiceDeReutilizacaoDeAguaComboBox.Items.AddRange(New Object() {"Selecione", "0 - 20%", "21 - 40%", "41 - 60%", "61 - 80%", "81 - 100%"})
        Me.indiceDeReutilizacaoDeAguaComboBox.Location = New System.Drawing.Point(106, 8)
        Me.indiceDeReutilizacaoDeAguaComboBox.Name = "indiceDeReutilizacaoDeAguaComboBox"
        Me.indiceDeReutilizacaoDeAguaComboBox.Size = New System.Drawing.Size(81, 21)
        Me.indiceDeReutilizacaoDeAguaComboBox.TabIndex = 1
        Me.indiceDeReutilizacaoDeAguaComboBox.Text = "Selecione"
        '
        'indiceDeReutulizacaoDeAguaLabel
        '
        Me.indiceDeReutulizacaoDeAguaLabel.AutoSize = True
        Me.indiceDeReutulizacaoDeAguaLabel.Location = New System.Drawing.Point(16, 4)
        Me.indiceDeReutulizacaoDeAguaLabel.Name = "indiceDeReutulizacaoDeAguaLabel"
        Me.indiceDeReutulizacaoDeAguaLabel.Size = New System.Drawing.Size(65, 26)
        Me.indiceDeReutulizacaoDeAguaLabel.TabIndex = 0
        Me.indiceDeReutulizacaoDeAguaLabel.Text = "Índice de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reutilização"
        Me.indiceDeReutulizacaoDeAguaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'saneamentoPanel
        '
        Me.saneamentoPanel.BackColor = System.Drawing.Color.LightGray
        Me.saneamentoPanel.Controls.Add(Me.consumoPerCapitaTextBox)
        Me.saneamentoPanel.Controls.Add(Me.consumoPerCapitaLabel)
        Me.saneamentoPanel.Controls.Add(Me.naoRadioButton)
        Me.saneamentoPanel.Controls.Add(Me.simRadioButton)
        Me.saneamentoPanel.Controls.Add(Me.Label2)
        Me.saneamentoPanel.Controls.Add(Me.indiceDePerdasNaDistribuicaoTextBox)
        Me.saneamentoPanel.Controls.Add(Me.indiceDePerdasNoFaturamentoTextBox)
        Me.saneamentoPanel.Controls.Add(Me.indiceDePerdasNoFaturamentoLabel)
        Me.saneamentoPanel.Controls.Add(Me.indiceDePerdasNaDistribuicaoLabel)
        Me.saneamentoPanel.Enabled = False
        Me.saneamentoPanel.Location = New System.Drawing.Point(254, 368)
        Me.saneamentoPanel.Name = "saneamentoPanel"
        Me.saneamentoPanel.Size = New System.Drawing.Size(232, 147)
        Me.saneamentoPanel.TabIndex = 20
        '
        'consumoPerCapitaTextBox
        '
        Me.consumoPerCapitaTextBox.Enabled = False
        Me.consumoPerCapitaTextBox.Location = New System.Drawing.Point(149, 63)
        Me.consumoPerCapitaTextBox.MaxLength = 12
        Me.consumoPerCapitaTextBox.Name = "consumoPerCapitaTextBox"
        Me.consumoPerCapitaTextBox.Size = New System.Drawing.Size(72, 20)
        Me.consumoPerCapitaTextBox.TabIndex = 4
        Me.consumoPerCapitaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'consumoPerCapitaLabel
        '
        Me.consumoPerCapitaLabel.AutoSize = True
        Me.consumoPerCapitaLabel.Location = New System.Drawing.Point(16, 60)
        Me.consumoPerCapitaLabel.Name = "consumoPerCapitaLabel"
        Me.consumoPerCapitaLabel.Size = New System.Drawing.Size(106, 26)
        Me.consumoPerCapitaLabel.TabIndex = 3
        Me.consumoPerCapitaLabel.Text = "Consumo Per Capita " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(L/hab/dia)"
        Me.consumoPerCapitaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'naoRadioButton
        '
        Me.naoRadioButton.AutoSize = True
        Me.naoRadioButton.Location = New System.Drawing.Point(131, 35)
        Me.naoRadioButton.Name = "naoRadioButton"
        Me.naoRadioButton.Size = New System.Drawing.Size(43, 17)
        Me.naoRadioButton.TabIndex = 2
        Me.naoRadioButton.TabStop = True
        Me.naoRadioButton.Text = "não"
        Me.naoRadioButton.UseVisualStyleBackColor = True
        '
        'simRadioButton
        '
        Me.simRadioButton.AutoSize = True
        Me.simRadioButton.Location = New System.Drawing.Point(62, 35)
        Me.simRadioButton.Name = "simRadioButton"
        Me.simRadioButton.Size = New System.Drawing.Size(40, 17)
        Me.simRadioButton.TabIndex = 1
        Me.simRadioButton.TabStop = True
        Me.simRadioButton.Text = "sim"
        Me.simRadioButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Location = New System.Drawing.Point(5, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 26)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Os dados do Índice de Perdas na distribuição " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e Perdas no Faturamento constam " &
    "no SNIS?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'indiceDePerdasNaDistribuicaoTextBox
        '
        Me.indiceDePerdasNaDistribuicaoTextBox.Enabled = False
        Me.indiceDePerdasNaDistribuicaoTextBox.Location = New System.Drawing.Point(149, 92)
        Me.indiceDePerdasNaDistribuicaoTextBox.MaxLength = 12
        Me.indiceDePerdasNaDistribuicaoTextBox.Name = "indiceDePerdasNaDistribuicaoTextBox"
        Me.indiceDePerdasNaDistribuicaoTextBox.Size = New System.Drawing.Size(72, 20)
        Me.indiceDePerdasNaDistribuicaoTextBox.TabIndex = 6
        Me.indiceDePerdasNaDistribuicaoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'indiceDePerdasNoFaturamentoTextBox
        '
        Me.indiceDePerdasNoFaturamentoTextBox.Enabled = False
        Me.indiceDePerdasNoFaturamentoTextBox.Location = New System.Drawing.Point(149, 120)
        Me.indiceDePerdasNoFaturamentoTextBox.MaxLength = 12
        Me.indiceDePerdasNoFaturamentoTextBox.Name = "indiceDePerdasNoFaturamentoTextBox"
        Me.indiceDePerdasNoFaturamentoTextBox.Size = New System.Drawing.Size(72, 20)
        Me.indiceDePerdasNoFaturamentoTextBox.TabIndex = 8
        Me.indiceDePerdasNoFaturamentoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'indiceDePerdasNoFaturamentoLabel
        '
        Me.indiceDePerdasNoFaturamentoLabel.AutoSize = True
        Me.indiceDePerdasNoFaturamentoLabel.Location = New System.Drawing.Point(17, 117)
        Me.indiceDePerdasNoFaturamentoLabel.Name = "indiceDePerdasNoFaturamentoLabel"
        Me.indiceDePerdasNoFaturamentoLabel.Size = New System.Drawing.Size(105, 26)
        Me.indiceDePerdasNoFaturamentoLabel.TabIndex = 7
        Me.indiceDePerdasNoFaturamentoLabel.Text = "Índice de Perdas no " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faturamento (%)"
        Me.indiceDePerdasNoFaturamentoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'indiceDePerdasNaDistribuicaoLabel
        '
        Me.indiceDePerdasNaDistribuicaoLabel.AutoSize = True
        Me.indiceDePerdasNaDistribuicaoLabel.Location = New System.Drawing.Point(17, 89)
        Me.indiceDePerdasNaDistribuicaoLabel.Name = "indiceDePerdasNaDistribuicaoLabel"
        Me.indiceDePerdasNaDistribuicaoLabel.Size = New System.Drawing.Size(105, 26)
        Me.indiceDePerdasNaDistribuicaoLabel.TabIndex = 5
        Me.indiceDePerdasNaDistribuicaoLabel.Text = "Índice de Perdas na " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Distribuição (%)"
        Me.indiceDePerdasNaDistribuicaoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'irrigacaoPanel
        '
        Me.irrigacaoPanel.BackColor = System.Drawing.Color.LightGray
        Me.irrigacaoPanel.Controls.Add(Me.naoManejoRadioButton)
        Me.irrigacaoPanel.Controls.Add(Me.simManejoRadioButton)
        Me.irrigacaoPanel.Controls.Add(Me.Label1)
        Me.irrigacaoPanel.Controls.Add(Me.tipoDeCultivoComboBox)
        Me.irrigacaoPanel.Controls.Add(Me.tipoDeCultivoLabel)
        Me.irrigacaoPanel.Controls.Add(Me.metodoDeIrrigacaoComboBox)
        Me.irrigacaoPanel.Controls.Add(Me.metodoDeIrrigacaoLabel)
        Me.irrigacaoPanel.Enabled = False
        Me.irrigacaoPanel.Location = New System.Drawing.Point(254, 189)
        Me.irrigacaoPanel.Name = "irrigacaoPanel"
        Me.irrigacaoPanel.Size = New System.Drawing.Size(232, 170)
        Me.irrigacaoPanel.TabIndex = 19
        '
        'naoManejoRadioButton
        '
        Me.naoManejoRadioButton.AutoSize = True
        Me.naoManejoRadioButton.Location = New System.Drawing.Point(132, 123)
        Me.naoManejoRadioButton.Name = "naoManejoRadioButton"
        Me.naoManejoRadioButton.Size = New System.Drawing.Size(45, 17)
        Me.naoManejoRadioButton.TabIndex = 6
        Me.naoManejoRadioButton.TabStop = True
        Me.naoManejoRadioButton.Text = "Não"
        Me.naoManejoRadioButton.UseVisualStyleBackColor = True
        '
        'simManejoRadioButton
        '
        Me.simManejoRadioButton.AutoSize = True
        Me.simManejoRadioButton.Location = New System.Drawing.Point(63, 123)
        Me.simManejoRadioButton.Name = "simManejoRadioButton"
        Me.simManejoRadioButton.Size = New System.Drawing.Size(42, 17)
        Me.simManejoRadioButton.TabIndex = 5
        Me.simManejoRadioButton.TabStop = True
        Me.simManejoRadioButton.Text = "Sim"
        Me.simManejoRadioButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 39)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Monitora variáveis climatológicas e nível de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "umidade do solo, de forma con" &
    "tínua, para fins" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de planejamento e operação do sistema?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tipoDeCultivoComboBox
        '
        Me.tipoDeCultivoComboBox.Enabled = False
        Me.tipoDeCultivoComboBox.FormattingEnabled = True
        Me.tipoDeCultivoComboBox.Items.AddRange(New Object() {"Selecione", "Subsistência", "Permanente", "Anual (plantio direto)", "Anual (c/ práticas conservacionistas)", "Anual (s/ práticas conservacionistas)"})
        Me.tipoDeCultivoComboBox.Location = New System.Drawing.Point(69, 35)
        Me.tipoDeCultivoComboBox.Name = "tipoDeCultivoComboBox"
        Me.tipoDeCultivoComboBox.Size = New System.Drawing.Size(160, 21)
        Me.tipoDeCultivoComboBox.TabIndex = 3
        Me.tipoDeCultivoComboBox.Text = "Selecione"
        '
        'tipoDeCultivoLabel
        '
        Me.tipoDeCultivoLabel.AutoSize = True
        Me.tipoDeCultivoLabel.Location = New System.Drawing.Point(14, 32)
        Me.tipoDeCultivoLabel.Name = "tipoDeCultivoLabel"
        Me.tipoDeCultivoLabel.Size = New System.Drawing.Size(43, 26)
        Me.tipoDeCultivoLabel.TabIndex = 2
        Me.tipoDeCultivoLabel.Text = "Tipo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cultivo"
        Me.tipoDeCultivoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'metodoDeIrrigacaoComboBox
        '
        Me.metodoDeIrrigacaoComboBox.Enabled = False
        Me.metodoDeIrrigacaoComboBox.FormattingEnabled = True
        Me.metodoDeIrrigacaoComboBox.Items.AddRange(New Object() {"Selecione", "Gotejamento", "Gotejamento Sub. (Tubo Poroso)", "Tubos Perfurados", "Micro Aspersão", "Aspersão (Pivô Central c/ LEPA)", "Aspersão (Pivô Central)", "Aspersão (Deslocamento Linear)", "Aspersão em Malha", "Aspersão Autopropeli" &
        "do", "Aspersão Convencional", "Sulcos Abertos", "Sulcos Interligados em Bacias", "Sulcos Fechados", "Sub-Irrigação", "Inundação", "Não Informado"})
        Me.metodoDeIrrigacaoComboBox.Location = New System.Drawing.Point(70, 8)
        Me.metodoDeIrrigacaoComboBox.Name = "metodoDeIrrigacaoComboBox"
        Me.metodoDeIrrigacaoComboBox.Size = New System.Drawing.Size(159, 21)
        Me.metodoDeIrrigacaoComboBox.TabIndex = 1
        Me.metodoDeIrrigacaoComboBox.Text = "Selecione"
        '
        'metodoDeIrrigacaoLabel
        '
        Me.metodoDeIrrigacaoLabel.AutoSize = True
        Me.metodoDeIrrigacaoLabel.Location = New System.Drawing.Point(6, 5)
        Me.metodoDeIrrigacaoLabel.Name = "metodoDeIrrigacaoLabel"
        Me.metodoDeIrrigacaoLabel.Size = New System.Drawing.Size(58, 26)
        Me.metodoDeIrrigacaoLabel.TabIndex = 0
        Me.metodoDeIrrigacaoLabel.Text = "Método de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Irrigação"
        Me.metodoDeIrrigacaoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'usoRuralPanel
        '
        Me.usoRuralPanel.BackColor = System.Drawing.Color.LightGray
        Me.usoRuralPanel.Controls.Add(Me.simRuralRadioButton)
        Me.usoRuralPanel.Controls.Add(Me.naoRuralRadioButton)
        Me.usoRuralPanel.Controls.Add(Me.reservatorioPrivadoLabel)
        Me.usoRuralPanel.Enabled = False
        Me.usoRuralPanel.Location = New System.Drawing.Point(502, 189)
        Me.usoRuralPanel.Name = "usoRuralPanel"
        Me.usoRuralPanel.Size = New System.Drawing.Size(195, 71)
        Me.usoRuralPanel.TabIndex = 21
        '
        'simRuralRadioButton
        '
        Me.simRuralRadioButton.AutoSize = True
        Me.simRuralRadioButton.Location = New System.Drawing.Point(44, 50)
        Me.simRuralRadioButton.Name = "simRuralRadioButton"
        Me.simRuralRadioButton.Size = New System.Drawing.Size(42, 17)
        Me.simRuralRadioButton.TabIndex = 1
        Me.simRuralRadioButton.TabStop = True
        Me.simRuralRadioButton.Text = "Sim"
        Me.simRuralRadioButton.UseVisualStyleBackColor = True
        '
        'naoRuralRadioButton
        '
        Me.naoRuralRadioButton.AutoSize = True
        Me.naoRuralRadioButton.Location = New System.Drawing.Point(109, 50)
        Me.naoRuralRadioButton.Name = "naoRuralRadioButton"
        Me.naoRuralRadioButton.Size = New System.Drawing.Size(45, 17)
        Me.naoRuralRadioButton.TabIndex = 2
        Me.naoRuralRadioButton.TabStop = True
        Me.naoRuralRadioButton.Text = "Não"
        Me.naoRuralRadioButton.UseVisualStyleBackColor = True
        '
        'reservatorioPrivadoLabel
        '
        Me.reservatorioPrivadoLabel.Location = New System.Drawing.Point(9, 6)
        Me.reservatorioPrivadoLabel.Name = "reservatorioPrivadoLabel"
        Me.reservatorioPrivadoLabel.Size = New System.Drawing.Size(178, 40)
        Me.reservatorioPrivadoLabel.TabIndex = 0
        Me.reservatorioPrivadoLabel.Text = "A captação é feita em reservatório " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "privado ou construído " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "com recursos próprios?"
        Me.reservatorioPrivadoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gerarRelatorioButton
        '
        Me.gerarRelatorioButton.Enabled = False
        Me.gerarRelatorioButton.Location = New System.Drawing.Point(553, 492)
        Me.gerarRelatorioButton.Name = "gerarRelatorioButton"
        Me.gerarRelatorioButton.Size = New System.Drawing.Size(92, 23)
        Me.gerarRelatorioButton.TabIndex = 30
        Me.gerarRelatorioButton.Text = "&Gerar Relatório"
        Me.gerarRelatorioButton.UseVisualStyleBackColor = True
        Me.gerarRelatorioButton.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.JanelasToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(740, 24)
        Me.MenuStrip1.TabIndex = 144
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
        Me.ajudaContratosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Produto01ToolStripMenuItem, Me.Produto02ToolStripMenuItem, Me.Produto03ToolStripMenuItem, Me.Produto04SimuladorDaCobrançaToolStripMenuItem})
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
        'Produto03ToolStripMenuItem
        '
        Me.Produto03ToolStripMenuItem.Name = "Produto03ToolStripMenuItem"
        Me.Produto03ToolStripMenuItem.Size = New System.Drawing.Size(392, 22)
        Me.Produto03ToolStripMenuItem.Text = "Produto 03 - Simulação e Avaliação dos Impactos"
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
        'resultadoValorCobradoDeConsumoLabel
        '
        Me.resultadoValorCobradoDeConsumoLabel.BackColor = System.Drawing.Color.Transparent
        Me.resultadoValorCobradoDeConsumoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.resultadoValorCobradoDeConsumoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resultadoValorCobradoDeConsumoLabel.Location = New System.Drawing.Point(522, 368)
        Me.resultadoValorCobradoDeConsumoLabel.Name = "resultadoValorCobradoDeConsumoLabel"
        Me.resultadoValorCobradoDeConsumoLabel.Size = New System.Drawing.Size(156, 20)
        Me.resultadoValorCobradoDeConsumoLabel.TabIndex = 146
        Me.resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
        Me.resultadoValorCobradoDeConsumoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valorCobradoDeConsumoLabel
        '
        Me.valorCobradoDeConsumoLabel.AutoSize = True
        Me.valorCobradoDeConsumoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.valorCobradoDeConsumoLabel.Location = New System.Drawing.Point(522, 351)
        Me.valorCobradoDeConsumoLabel.Name = "valorCobradoDeConsumoLabel"
        Me.valorCobradoDeConsumoLabel.Size = New System.Drawing.Size(57, 13)
        Me.valorCobradoDeConsumoLabel.TabIndex = 145
        Me.valorCobradoDeConsumoLabel.Text = "Consumo :"
        '
        'volumeAnualDeConsumoTextBox
        '
        Me.volumeAnualDeConsumoTextBox.Enabled = False
        Me.volumeAnualDeConsumoTextBox.Location = New System.Drawing.Point(149, 455)
        Me.volumeAnualDeConsumoTextBox.MaxLength = 12
        Me.volumeAnualDeConsumoTextBox.Name = "volumeAnualDeConsumoTextBox"
        Me.volumeAnualDeConsumoTextBox.Size = New System.Drawing.Size(89, 20)
        Me.volumeAnualDeConsumoTextBox.TabIndex = 148
        Me.volumeAnualDeConsumoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'volumeAnualDeConsumoLabel
        '
        Me.volumeAnualDeConsumoLabel.AutoSize = True
        Me.volumeAnualDeConsumoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.volumeAnualDeConsumoLabel.Location = New System.Drawing.Point(48, 451)
        Me.volumeAnualDeConsumoLabel.Name = "volumeAnualDeConsumoLabel"
        Me.volumeAnualDeConsumoLabel.Size = New System.Drawing.Size(94, 26)
        Me.volumeAnualDeConsumoLabel.TabIndex = 147
        Me.volumeAnualDeConsumoLabel.Text = "Volume Anual de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consumo (m³/ano)"
        Me.volumeAnualDeConsumoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 250
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.InitialDelay = 250
        Me.ToolTip1.ReshowDelay = 50
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        '_01_02_01_00_MetodologiaPropostaUsoInterno
        '
        Me.AcceptButton = Me.calcularButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 591)
        Me.Controls.Add(Me.volumeAnualDeConsumoTextBox)
        Me.Controls.Add(Me.volumeAnualDeConsumoLabel)
        Me.Controls.Add(Me.resultadoValorCobradoDeConsumoLabel)
        Me.Controls.Add(Me.valorCobradoDeConsumoLabel)
        Me.Controls.Add(Me.calcularButton)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.gerarRelatorioButton)
        Me.Controls.Add(Me.usoRuralPanel)
        Me.Controls.Add(Me.irrigacaoPanel)
        Me.Controls.Add(Me.saneamentoPanel)
        Me.Controls.Add(Me.industriaPanel)
        Me.Controls.Add(Me.volumeAnualIndiponivelTextBox)
        Me.Controls.Add(Me.volumeAnualIndisponivelLabel)
        Me.Controls.Add(Me.volumeAnualDeDiluicaoTextBox)
        Me.Controls.Add(Me.volumeAnualDeLancamentoOutorgadoTextBox)
        Me.Controls.Add(Me.volumeAnualDeDiluicaoLabel)
        Me.Controls.Add(Me.volumeAnualDeLancamentoOutorgadoLabel)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoMedidoTextBox)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoOutorgadoTextBox)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoMedidoLabel)
        Me.Controls.Add(Me.volumeAnualDeCaptacaoOutorgadoLabel)
        Me.Controls.Add(Me.anoBaseComboBox)
        Me.Controls.Add(Me.anoBaseLabel)
        Me.Controls.Add(Me.resultadoDoValorCobradoTotalLabel)
        Me.Controls.Add(Me.valorCobradoTotalLabel)
        Me.Controls.Add(Me.resultadoDoValorCobradoDeLacamentoLabel)
        Me.Controls.Add(Me.valorCobradoDeLancamentoLabel)
        Me.Controls.Add(Me.resultadoDoValorCobradoDeCaptacaoLabel)
        Me.Controls.Add(Me.valorCobradoDeCaptacaoLabel)
        Me.Controls.Add(Me.classeDoCorpoHidricoComboBox)
        Me.Controls.Add(Me.classeDoCorpoHidricoLabel)
        Me.Controls.Add(Me.tipoDoUsuarioComboBox)
        Me.Controls.Add(Me.tipoDoUsuarioLabel)
        Me.Controls.Add(Me.lvl_DesenvolvidoPor)
        Me.Controls.Add(Me.welteRenPictureBox)
        Me.Controls.Add(Me.DORREFENPictureBox)
        Me.Controls.Add(Me.VeldaNorPictureBox)
        Me.Controls.Add(Me.valorCobradoLabel)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tituloLabel)
        Me.Controls.Add(Me.PictureBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 630)
        Me.MinimumSize = New System.Drawing.Size(756, 630)
        Me.Name = "_01_02_01_00_MetodologiaPropostaUsoInterno"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SiCUA - BHSF (Nova Metodologia >>> Uso interno)"
        CType(Me.welteRenPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DORREFENPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeldaNorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.industriaPanel.ResumeLayout(False)
        Me.industriaPanel.PerformLayout()
        Me.saneamentoPanel.ResumeLayout(False)
        Me.saneamentoPanel.PerformLayout()
        Me.irrigacaoPanel.ResumeLayout(False)
        Me.irrigacaoPanel.PerformLayout()
        Me.usoRuralPanel.ResumeLayout(False)
        Me.usoRuralPanel.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
