Partial Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_01_02_01_MetodologiaVigenteAbertoUsoInterno))
        Me.lvl_DesenvolvidoPor = New System.Windows.Forms.Label()
        Me.fig_EVTANIX = New System.Windows.Forms.PictureBox()
        Me.fig_DORREFEN = New System.Windows.Forms.PictureBox()
        Me.fig_DALVEBEX = New System.Windows.Forms.PictureBox()
        Me.lbl_ValorCobradoTotal = New System.Windows.Forms.Label()
        Me.lbl_ValorTotal = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoLancamento = New System.Windows.Forms.Label()
        Me.lbl_ValorLanc = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoConsumo = New System.Windows.Forms.Label()
        Me.lbl_ValorCons = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoCaptacao = New System.Windows.Forms.Label()
        Me.lbl_ValorCap = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txt_ConcentracaoDBO = New System.Windows.Forms.TextBox()
        Me.lbl_ConcentracaoDeDBO = New System.Windows.Forms.Label()
        Me.rdbtt_ConcentracaoDeDBO = New System.Windows.Forms.RadioButton()
        Me.txt_CargaAnualDBO = New System.Windows.Forms.TextBox()
        Me.lbl_CargaAnualDeDBO = New System.Windows.Forms.Label()
        Me.rdbtt_CargaAnualDeDBO = New System.Windows.Forms.RadioButton()
        Me.txt_VolumeAnualLancado = New System.Windows.Forms.TextBox()
        Me.lbl_VolumeAnualLancado = New System.Windows.Forms.Label()
        Me.txt_VolumeAnualConsumo = New System.Windows.Forms.TextBox()
        Me.lbl_VolumeAnualConsumido = New System.Windows.Forms.Label()
        Me.txt_VolumeAnualCaptacao = New System.Windows.Forms.TextBox()
        Me.lbl_VolumeAnualCaptado = New System.Windows.Forms.Label()
        Me.cmbx_ClasseCorpoHidrico = New System.Windows.Forms.ComboBox()
        Me.lbl_ClasseCorpoHidrico = New System.Windows.Forms.Label()
        Me.cmbx_TipoUsuario = New System.Windows.Forms.ComboBox()
        Me.lbl_TipoUsuario = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_Titulo = New System.Windows.Forms.Label()
        Me.btt_Calcular = New System.Windows.Forms.Button()
        Me.txt_CoeficienteDeConsumoIrrigacao = New System.Windows.Forms.TextBox()
        Me.lbl_CoeficienteDeConsumoIrrigacao = New System.Windows.Forms.Label()
        Me.txt_CoeficienteDeLancamento = New System.Windows.Forms.TextBox()
        Me.lbl_CoeficienteDeLancamento = New System.Windows.Forms.Label()
        Me.txt_CoeficienteMultiplicadorT = New System.Windows.Forms.TextBox()
        Me.lbl_CoeficienteMultiplicadorT = New System.Windows.Forms.Label()
        Me.txt_PrecoPublicoUnitarioConsumo = New System.Windows.Forms.TextBox()
        Me.lbl_PrecoPublicoUnitarioConsumo = New System.Windows.Forms.Label()
        Me.txt_PrecoPublicoUnitarioCaptacao = New System.Windows.Forms.TextBox()
        Me.lbl_PrecoPublicoUnitario_Captacao = New System.Windows.Forms.Label()
        Me.txt_PrecoPublicoUnitarioLancamento = New System.Windows.Forms.TextBox()
        Me.lbl_PrecoPublicoUnitarioLancamento = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produto04SimuladorDaCobrançaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ajudaSobreSiCUAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.fig_EVTANIX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvl_DesenvolvidoPor
        '
        Me.lvl_DesenvolvidoPor.AutoSize = True
        Me.lvl_DesenvolvidoPor.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lvl_DesenvolvidoPor.Location = New System.Drawing.Point(535, 428)
        Me.lvl_DesenvolvidoPor.Name = "lvl_DesenvolvidoPor"
        Me.lvl_DesenvolvidoPor.Size = New System.Drawing.Size(93, 13)
        Me.lvl_DesenvolvidoPor.TabIndex = 73
        Me.lvl_DesenvolvidoPor.Text = "Desenvolvido por:"
        Me.lvl_DesenvolvidoPor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fig_EVTANIX
        '
        Me.fig_EVTANIX.BackColor = System.Drawing.Color.Transparent
        Me.fig_EVTANIX.Image = CType(resources.GetObject("fig_EVTANIX.Image"), System.Drawing.Image)
        Me.fig_EVTANIX.Location = New System.Drawing.Point(538, 444)
        Me.fig_EVTANIX.Name = "fig_EVTANIX"
        Me.fig_EVTANIX.Size = New System.Drawing.Size(144, 45)
        Me.fig_EVTANIX.TabIndex = 81
        Me.fig_EVTANIX.TabStop = False
        '
        'fig_DORREFEN
        '
        Me.fig_DORREFEN.BackColor = System.Drawing.Color.Transparent
        Me.fig_DORREFEN.Image = CType(resources.GetObject("fig_DORREFEN.Image"), System.Drawing.Image)
        Me.fig_DORREFEN.Location = New System.Drawing.Point(57, 99)
        Me.fig_DORREFEN.Name = "fig_DORREFEN"
        Me.fig_DORREFEN.Size = New System.Drawing.Size(100, 75)
        Me.fig_DORREFEN.TabIndex = 82
        Me.fig_DORREFEN.TabStop = False
        '
        'fig_DALVEBEX
        '
        Me.fig_DALVEBEX.BackColor = System.Drawing.Color.Transparent
        Me.fig_DALVEBEX.Image = CType(resources.GetObject("fig_DALVEBEX.Image"), System.Drawing.Image)
        Me.fig_DALVEBEX.Location = New System.Drawing.Point(589, 98)
        Me.fig_DALVEBEX.Name = "fig_DALVEBEX"
        Me.fig_DALVEBEX.Size = New System.Drawing.Size(91, 76)
        Me.fig_DALVEBEX.TabIndex = 83
        Me.fig_DALVEBEX.TabStop = False
        '
        'lbl_ValorCobradoTotal
        '
        Me.lbl_ValorCobradoTotal.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorCobradoTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoTotal.Location = New System.Drawing.Point(499, 363)
        Me.lbl_ValorCobradoTotal.Name = "lbl_ValorCobradoTotal"
        Me.lbl_ValorCobradoTotal.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoTotal.TabIndex = 111
        Me.lbl_ValorCobradoTotal.Text = "R$ 0,00"
        Me.lbl_ValorCobradoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorTotal
        '
        Me.lbl_ValorTotal.AutoSize = True
        Me.lbl_ValorTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorTotal.Location = New System.Drawing.Point(499, 341)
        Me.lbl_ValorTotal.Name = "lbl_ValorTotal"
        Me.lbl_ValorTotal.Size = New System.Drawing.Size(60, 19)
        Me.lbl_ValorTotal.TabIndex = 110
        Me.lbl_ValorTotal.Text = "TOTAL :"
        Me.lbl_ValorTotal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoLancamento
        '
        Me.lbl_ValorCobradoLancamento.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoLancamento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoLancamento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoLancamento.Location = New System.Drawing.Point(499, 319)
        Me.lbl_ValorCobradoLancamento.Name = "lbl_ValorCobradoLancamento"
        Me.lbl_ValorCobradoLancamento.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoLancamento.TabIndex = 109
        Me.lbl_ValorCobradoLancamento.Text = "R$ 0,00"
        Me.lbl_ValorCobradoLancamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorLanc
        '
        Me.lbl_ValorLanc.AutoSize = True
        Me.lbl_ValorLanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorLanc.Location = New System.Drawing.Point(499, 303)
        Me.lbl_ValorLanc.Name = "lbl_ValorLanc"
        Me.lbl_ValorLanc.Size = New System.Drawing.Size(72, 13)
        Me.lbl_ValorLanc.TabIndex = 108
        Me.lbl_ValorLanc.Text = "Lançamento :"
        Me.lbl_ValorLanc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoConsumo
        '
        Me.lbl_ValorCobradoConsumo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoConsumo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoConsumo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoConsumo.Location = New System.Drawing.Point(499, 281)
        Me.lbl_ValorCobradoConsumo.Name = "lbl_ValorCobradoConsumo"
        Me.lbl_ValorCobradoConsumo.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoConsumo.TabIndex = 107
        Me.lbl_ValorCobradoConsumo.Text = "R$ 0,00"
        Me.lbl_ValorCobradoConsumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorCons
        '
        Me.lbl_ValorCons.AutoSize = True
        Me.lbl_ValorCons.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCons.Location = New System.Drawing.Point(499, 265)
        Me.lbl_ValorCons.Name = "lbl_ValorCons"
        Me.lbl_ValorCons.Size = New System.Drawing.Size(57, 13)
        Me.lbl_ValorCons.TabIndex = 106
        Me.lbl_ValorCons.Text = "Consumo :"
        Me.lbl_ValorCons.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoCaptacao
        '
        Me.lbl_ValorCobradoCaptacao.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoCaptacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoCaptacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoCaptacao.Location = New System.Drawing.Point(499, 242)
        Me.lbl_ValorCobradoCaptacao.Name = "lbl_ValorCobradoCaptacao"
        Me.lbl_ValorCobradoCaptacao.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoCaptacao.TabIndex = 105
        Me.lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
        Me.lbl_ValorCobradoCaptacao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorCap
        '
        Me.lbl_ValorCap.AutoSize = True
        Me.lbl_ValorCap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCap.Location = New System.Drawing.Point(499, 226)
        Me.lbl_ValorCap.Name = "lbl_ValorCap"
        Me.lbl_ValorCap.Size = New System.Drawing.Size(59, 13)
        Me.lbl_ValorCap.TabIndex = 104
        Me.lbl_ValorCap.Text = "Captação :"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox3.Location = New System.Drawing.Point(475, 179)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(205, 239)
        Me.PictureBox3.TabIndex = 97
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(266, 179)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(205, 239)
        Me.PictureBox2.TabIndex = 96
        Me.PictureBox2.TabStop = False
        '
        'txt_ConcentracaoDBO
        '
        Me.txt_ConcentracaoDBO.Enabled = False
        Me.txt_ConcentracaoDBO.Location = New System.Drawing.Point(179, 386)
        Me.txt_ConcentracaoDBO.MaxLength = 12
        Me.txt_ConcentracaoDBO.Name = "txt_ConcentracaoDBO"
        Me.txt_ConcentracaoDBO.Size = New System.Drawing.Size(77, 20)
        Me.txt_ConcentracaoDBO.TabIndex = 89
        Me.txt_ConcentracaoDBO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_ConcentracaoDeDBO
        '
        Me.lbl_ConcentracaoDeDBO.AutoSize = True
        Me.lbl_ConcentracaoDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ConcentracaoDeDBO.Location = New System.Drawing.Point(81, 381)
        Me.lbl_ConcentracaoDeDBO.Name = "lbl_ConcentracaoDeDBO"
        Me.lbl_ConcentracaoDeDBO.Size = New System.Drawing.Size(92, 26)
        Me.lbl_ConcentracaoDeDBO.TabIndex = 88
        Me.lbl_ConcentracaoDeDBO.Text = "Concentração de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DBO (Kg/m³) :"
        '
        'rdbtt_ConcentracaoDeDBO
        '
        Me.rdbtt_ConcentracaoDeDBO.AutoSize = True
        Me.rdbtt_ConcentracaoDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rdbtt_ConcentracaoDeDBO.Enabled = False
        Me.rdbtt_ConcentracaoDeDBO.Location = New System.Drawing.Point(65, 390)
        Me.rdbtt_ConcentracaoDeDBO.Name = "rdbtt_ConcentracaoDeDBO"
        Me.rdbtt_ConcentracaoDeDBO.Size = New System.Drawing.Size(14, 13)
        Me.rdbtt_ConcentracaoDeDBO.TabIndex = 87
        Me.rdbtt_ConcentracaoDeDBO.TabStop = True
        Me.rdbtt_ConcentracaoDeDBO.UseVisualStyleBackColor = False
        '
        'txt_CargaAnualDBO
        '
        Me.txt_CargaAnualDBO.Enabled = False
        Me.txt_CargaAnualDBO.Location = New System.Drawing.Point(179, 353)
        Me.txt_CargaAnualDBO.MaxLength = 12
        Me.txt_CargaAnualDBO.Name = "txt_CargaAnualDBO"
        Me.txt_CargaAnualDBO.Size = New System.Drawing.Size(77, 20)
        Me.txt_CargaAnualDBO.TabIndex = 86
        Me.txt_CargaAnualDBO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_CargaAnualDeDBO
        '
        Me.lbl_CargaAnualDeDBO.AutoSize = True
        Me.lbl_CargaAnualDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_CargaAnualDeDBO.Location = New System.Drawing.Point(81, 348)
        Me.lbl_CargaAnualDeDBO.Name = "lbl_CargaAnualDeDBO"
        Me.lbl_CargaAnualDeDBO.Size = New System.Drawing.Size(81, 26)
        Me.lbl_CargaAnualDeDBO.TabIndex = 85
        Me.lbl_CargaAnualDeDBO.Text = "Carga Anual de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DBO (Kg/ano) :"
        '
        'rdbtt_CargaAnualDeDBO
        '
        Me.rdbtt_CargaAnualDeDBO.AutoSize = True
        Me.rdbtt_CargaAnualDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rdbtt_CargaAnualDeDBO.Enabled = False
        Me.rdbtt_CargaAnualDeDBO.Location = New System.Drawing.Point(65, 361)
        Me.rdbtt_CargaAnualDeDBO.Name = "rdbtt_CargaAnualDeDBO"
        Me.rdbtt_CargaAnualDeDBO.Size = New System.Drawing.Size(14, 13)
        Me.rdbtt_CargaAnualDeDBO.TabIndex = 84
        Me.rdbtt_CargaAnualDeDBO.TabStop = True
        Me.rdbtt_CargaAnualDeDBO.UseVisualStyleBackColor = False
        '
        'txt_VolumeAnualLancado
        '
        Me.txt_VolumeAnualLancado.Enabled = False
        Me.txt_VolumeAnualLancado.Location = New System.Drawing.Point(179, 320)
        Me.txt_VolumeAnualLancado.MaxLength = 12
        Me.txt_VolumeAnualLancado.Name = "txt_VolumeAnualLancado"
        Me.txt_VolumeAnualLancado.Size = New System.Drawing.Size(77, 20)
        Me.txt_VolumeAnualLancado.TabIndex = 83
        Me.txt_VolumeAnualLancado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_VolumeAnualLancado
        '
        Me.lbl_VolumeAnualLancado.AutoSize = True
        Me.lbl_VolumeAnualLancado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_VolumeAnualLancado.Location = New System.Drawing.Point(70, 315)
        Me.lbl_VolumeAnualLancado.Name = "lbl_VolumeAnualLancado"
        Me.lbl_VolumeAnualLancado.Size = New System.Drawing.Size(98, 26)
        Me.lbl_VolumeAnualLancado.TabIndex = 82
        Me.lbl_VolumeAnualLancado.Text = "Volume Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lançado (m³/ano) :"
        '
        'txt_VolumeAnualConsumo
        '
        Me.txt_VolumeAnualConsumo.Enabled = False
        Me.txt_VolumeAnualConsumo.Location = New System.Drawing.Point(179, 287)
        Me.txt_VolumeAnualConsumo.MaxLength = 12
        Me.txt_VolumeAnualConsumo.Name = "txt_VolumeAnualConsumo"
        Me.txt_VolumeAnualConsumo.Size = New System.Drawing.Size(77, 20)
        Me.txt_VolumeAnualConsumo.TabIndex = 81
        Me.txt_VolumeAnualConsumo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_VolumeAnualConsumido
        '
        Me.lbl_VolumeAnualConsumido.AutoSize = True
        Me.lbl_VolumeAnualConsumido.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_VolumeAnualConsumido.Location = New System.Drawing.Point(70, 282)
        Me.lbl_VolumeAnualConsumido.Name = "lbl_VolumeAnualConsumido"
        Me.lbl_VolumeAnualConsumido.Size = New System.Drawing.Size(108, 26)
        Me.lbl_VolumeAnualConsumido.TabIndex = 80
        Me.lbl_VolumeAnualConsumido.Text = "Volume Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consumido (m³/ano) :"
        '
        'txt_VolumeAnualCaptacao
        '
        Me.txt_VolumeAnualCaptacao.Enabled = False
        Me.txt_VolumeAnualCaptacao.Location = New System.Drawing.Point(179, 254)
        Me.txt_VolumeAnualCaptacao.MaxLength = 12
        Me.txt_VolumeAnualCaptacao.Name = "txt_VolumeAnualCaptacao"
        Me.txt_VolumeAnualCaptacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_VolumeAnualCaptacao.Size = New System.Drawing.Size(77, 20)
        Me.txt_VolumeAnualCaptacao.TabIndex = 79
        Me.txt_VolumeAnualCaptacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_VolumeAnualCaptado
        '
        Me.lbl_VolumeAnualCaptado.AutoSize = True
        Me.lbl_VolumeAnualCaptado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_VolumeAnualCaptado.Location = New System.Drawing.Point(70, 249)
        Me.lbl_VolumeAnualCaptado.Name = "lbl_VolumeAnualCaptado"
        Me.lbl_VolumeAnualCaptado.Size = New System.Drawing.Size(96, 26)
        Me.lbl_VolumeAnualCaptado.TabIndex = 78
        Me.lbl_VolumeAnualCaptado.Text = "Volume Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Captado (m³/ano) :"
        '
        'cmbx_ClasseCorpoHidrico
        '
        Me.cmbx_ClasseCorpoHidrico.Enabled = False
        Me.cmbx_ClasseCorpoHidrico.FormattingEnabled = True
        Me.cmbx_ClasseCorpoHidrico.Items.AddRange(New Object() {"Selecione", "Classe I", "Classe II", "Classe III", "Classe IV"})
        Me.cmbx_ClasseCorpoHidrico.Location = New System.Drawing.Point(161, 219)
        Me.cmbx_ClasseCorpoHidrico.Name = "cmbx_ClasseCorpoHidrico"
        Me.cmbx_ClasseCorpoHidrico.Size = New System.Drawing.Size(95, 21)
        Me.cmbx_ClasseCorpoHidrico.TabIndex = 77
        Me.cmbx_ClasseCorpoHidrico.Text = "Selecione"
        '
        'lbl_ClasseCorpoHidrico
        '
        Me.lbl_ClasseCorpoHidrico.AutoSize = True
        Me.lbl_ClasseCorpoHidrico.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ClasseCorpoHidrico.Location = New System.Drawing.Point(70, 214)
        Me.lbl_ClasseCorpoHidrico.Name = "lbl_ClasseCorpoHidrico"
        Me.lbl_ClasseCorpoHidrico.Size = New System.Drawing.Size(85, 26)
        Me.lbl_ClasseCorpoHidrico.TabIndex = 76
        Me.lbl_ClasseCorpoHidrico.Text = "Classe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Corpo Hídrico) :"
        '
        'cmbx_TipoUsuario
        '
        Me.cmbx_TipoUsuario.FormattingEnabled = True
        Me.cmbx_TipoUsuario.Items.AddRange(New Object() {"Selecione", "Aquicultura", "Dessedentação Animal", "Indústria", "Irrigação", "Mineração", "Saneamento", "Outro"})
        Me.cmbx_TipoUsuario.Location = New System.Drawing.Point(161, 190)
        Me.cmbx_TipoUsuario.Name = "cmbx_TipoUsuario"
        Me.cmbx_TipoUsuario.Size = New System.Drawing.Size(95, 21)
        Me.cmbx_TipoUsuario.TabIndex = 75
        Me.cmbx_TipoUsuario.Text = "Selecione"
        '
        'lbl_TipoUsuario
        '
        Me.lbl_TipoUsuario.AutoSize = True
        Me.lbl_TipoUsuario.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_TipoUsuario.Location = New System.Drawing.Point(70, 192)
        Me.lbl_TipoUsuario.Name = "lbl_TipoUsuario"
        Me.lbl_TipoUsuario.Size = New System.Drawing.Size(73, 13)
        Me.lbl_TipoUsuario.TabIndex = 74
        Me.lbl_TipoUsuario.Text = "Tipo Usuário :"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(57, 179)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(205, 239)
        Me.PictureBox1.TabIndex = 95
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
        Me.lbl_Titulo.TabIndex = 72
        Me.lbl_Titulo.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do Rio São Francisco"
        Me.lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btt_Calcular
        '
        Me.btt_Calcular.Enabled = False
        Me.btt_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btt_Calcular.Location = New System.Drawing.Point(322, 133)
        Me.btt_Calcular.Name = "btt_Calcular"
        Me.btt_Calcular.Size = New System.Drawing.Size(92, 40)
        Me.btt_Calcular.TabIndex = 102
        Me.btt_Calcular.Text = "CALCULAR"
        Me.btt_Calcular.UseVisualStyleBackColor = True
        '
        'txt_CoeficienteDeConsumoIrrigacao
        '
        Me.txt_CoeficienteDeConsumoIrrigacao.Enabled = False
        Me.txt_CoeficienteDeConsumoIrrigacao.Location = New System.Drawing.Point(390, 195)
        Me.txt_CoeficienteDeConsumoIrrigacao.MaxLength = 12
        Me.txt_CoeficienteDeConsumoIrrigacao.Name = "txt_CoeficienteDeConsumoIrrigacao"
        Me.txt_CoeficienteDeConsumoIrrigacao.Size = New System.Drawing.Size(77, 20)
        Me.txt_CoeficienteDeConsumoIrrigacao.TabIndex = 91
        Me.txt_CoeficienteDeConsumoIrrigacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_CoeficienteDeConsumoIrrigacao, "Valor de Referência:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kcons_irrig = 0,80")
        '
        'lbl_CoeficienteDeConsumoIrrigacao
        '
        Me.lbl_CoeficienteDeConsumoIrrigacao.AutoSize = True
        Me.lbl_CoeficienteDeConsumoIrrigacao.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_CoeficienteDeConsumoIrrigacao.Location = New System.Drawing.Point(271, 192)
        Me.lbl_CoeficienteDeConsumoIrrigacao.Name = "lbl_CoeficienteDeConsumoIrrigacao"
        Me.lbl_CoeficienteDeConsumoIrrigacao.Size = New System.Drawing.Size(94, 26)
        Me.lbl_CoeficienteDeConsumoIrrigacao.TabIndex = 90
        Me.lbl_CoeficienteDeConsumoIrrigacao.Text = "Coef. de Consumo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para Irrigação:"
        '
        'txt_CoeficienteDeLancamento
        '
        Me.txt_CoeficienteDeLancamento.Enabled = False
        Me.txt_CoeficienteDeLancamento.Location = New System.Drawing.Point(390, 232)
        Me.txt_CoeficienteDeLancamento.MaxLength = 12
        Me.txt_CoeficienteDeLancamento.Name = "txt_CoeficienteDeLancamento"
        Me.txt_CoeficienteDeLancamento.Size = New System.Drawing.Size(77, 20)
        Me.txt_CoeficienteDeLancamento.TabIndex = 93
        Me.txt_CoeficienteDeLancamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_CoeficienteDeLancamento, "Valor de Referência:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klanç = 1,00")
        '
        'lbl_CoeficienteDeLancamento
        '
        Me.lbl_CoeficienteDeLancamento.AutoSize = True
        Me.lbl_CoeficienteDeLancamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_CoeficienteDeLancamento.Location = New System.Drawing.Point(271, 236)
        Me.lbl_CoeficienteDeLancamento.Name = "lbl_CoeficienteDeLancamento"
        Me.lbl_CoeficienteDeLancamento.Size = New System.Drawing.Size(112, 13)
        Me.lbl_CoeficienteDeLancamento.TabIndex = 92
        Me.lbl_CoeficienteDeLancamento.Text = "Coef. de Lançamento:"
        '
        'txt_CoeficienteMultiplicadorT
        '
        Me.txt_CoeficienteMultiplicadorT.Enabled = False
        Me.txt_CoeficienteMultiplicadorT.Location = New System.Drawing.Point(390, 269)
        Me.txt_CoeficienteMultiplicadorT.MaxLength = 12
        Me.txt_CoeficienteMultiplicadorT.Name = "txt_CoeficienteMultiplicadorT"
        Me.txt_CoeficienteMultiplicadorT.Size = New System.Drawing.Size(77, 20)
        Me.txt_CoeficienteMultiplicadorT.TabIndex = 95
        Me.txt_CoeficienteMultiplicadorT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_CoeficienteMultiplicadorT, "Valor de Referência:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kt = 0,025 (Irrigação, aquicultura, Desse. Animal)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kt = 1 (Demais setores usuári" & _
        "os)")
        '
        'lbl_CoeficienteMultiplicadorT
        '
        Me.lbl_CoeficienteMultiplicadorT.AutoSize = True
        Me.lbl_CoeficienteMultiplicadorT.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_CoeficienteMultiplicadorT.Location = New System.Drawing.Point(271, 273)
        Me.lbl_CoeficienteMultiplicadorT.Name = "lbl_CoeficienteMultiplicadorT"
        Me.lbl_CoeficienteMultiplicadorT.Size = New System.Drawing.Size(103, 13)
        Me.lbl_CoeficienteMultiplicadorT.TabIndex = 94
        Me.lbl_CoeficienteMultiplicadorT.Text = "Coef. Multiplicador t:"
        '
        'txt_PrecoPublicoUnitarioConsumo
        '
        Me.txt_PrecoPublicoUnitarioConsumo.Enabled = False
        Me.txt_PrecoPublicoUnitarioConsumo.Location = New System.Drawing.Point(390, 343)
        Me.txt_PrecoPublicoUnitarioConsumo.MaxLength = 12
        Me.txt_PrecoPublicoUnitarioConsumo.Name = "txt_PrecoPublicoUnitarioConsumo"
        Me.txt_PrecoPublicoUnitarioConsumo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_PrecoPublicoUnitarioConsumo.Size = New System.Drawing.Size(77, 20)
        Me.txt_PrecoPublicoUnitarioConsumo.TabIndex = 99
        Me.txt_PrecoPublicoUnitarioConsumo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_PrecoPublicoUnitarioConsumo, "Valor de Referência:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PPUcons = R$ 0,02")
        '
        'lbl_PrecoPublicoUnitarioConsumo
        '
        Me.lbl_PrecoPublicoUnitarioConsumo.AutoSize = True
        Me.lbl_PrecoPublicoUnitarioConsumo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_PrecoPublicoUnitarioConsumo.Location = New System.Drawing.Point(269, 340)
        Me.lbl_PrecoPublicoUnitarioConsumo.Name = "lbl_PrecoPublicoUnitarioConsumo"
        Me.lbl_PrecoPublicoUnitarioConsumo.Size = New System.Drawing.Size(115, 26)
        Me.lbl_PrecoPublicoUnitarioConsumo.TabIndex = 98
        Me.lbl_PrecoPublicoUnitarioConsumo.Text = "Preço Público Unitário " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Consumo (R$/m³):"
        '
        'txt_PrecoPublicoUnitarioCaptacao
        '
        Me.txt_PrecoPublicoUnitarioCaptacao.Enabled = False
        Me.txt_PrecoPublicoUnitarioCaptacao.Location = New System.Drawing.Point(390, 306)
        Me.txt_PrecoPublicoUnitarioCaptacao.MaxLength = 12
        Me.txt_PrecoPublicoUnitarioCaptacao.Name = "txt_PrecoPublicoUnitarioCaptacao"
        Me.txt_PrecoPublicoUnitarioCaptacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_PrecoPublicoUnitarioCaptacao.Size = New System.Drawing.Size(77, 20)
        Me.txt_PrecoPublicoUnitarioCaptacao.TabIndex = 97
        Me.txt_PrecoPublicoUnitarioCaptacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_PrecoPublicoUnitarioCaptacao, "Valor de Referência:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PPUcap = R$ 0,01")
        '
        'lbl_PrecoPublicoUnitario_Captacao
        '
        Me.lbl_PrecoPublicoUnitario_Captacao.AutoSize = True
        Me.lbl_PrecoPublicoUnitario_Captacao.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_PrecoPublicoUnitario_Captacao.Location = New System.Drawing.Point(269, 303)
        Me.lbl_PrecoPublicoUnitario_Captacao.Name = "lbl_PrecoPublicoUnitario_Captacao"
        Me.lbl_PrecoPublicoUnitario_Captacao.Size = New System.Drawing.Size(115, 26)
        Me.lbl_PrecoPublicoUnitario_Captacao.TabIndex = 96
        Me.lbl_PrecoPublicoUnitario_Captacao.Text = "Preço Público Unitário " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Captação (R$/m³):"
        '
        'txt_PrecoPublicoUnitarioLancamento
        '
        Me.txt_PrecoPublicoUnitarioLancamento.Enabled = False
        Me.txt_PrecoPublicoUnitarioLancamento.Location = New System.Drawing.Point(390, 380)
        Me.txt_PrecoPublicoUnitarioLancamento.MaxLength = 12
        Me.txt_PrecoPublicoUnitarioLancamento.Name = "txt_PrecoPublicoUnitarioLancamento"
        Me.txt_PrecoPublicoUnitarioLancamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_PrecoPublicoUnitarioLancamento.Size = New System.Drawing.Size(77, 20)
        Me.txt_PrecoPublicoUnitarioLancamento.TabIndex = 101
        Me.txt_PrecoPublicoUnitarioLancamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_PrecoPublicoUnitarioLancamento, "Valor de Referência:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PPUlanç = R$ 0,07")
        '
        'lbl_PrecoPublicoUnitarioLancamento
        '
        Me.lbl_PrecoPublicoUnitarioLancamento.AutoSize = True
        Me.lbl_PrecoPublicoUnitarioLancamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_PrecoPublicoUnitarioLancamento.Location = New System.Drawing.Point(269, 377)
        Me.lbl_PrecoPublicoUnitarioLancamento.Name = "lbl_PrecoPublicoUnitarioLancamento"
        Me.lbl_PrecoPublicoUnitarioLancamento.Size = New System.Drawing.Size(125, 26)
        Me.lbl_PrecoPublicoUnitarioLancamento.TabIndex = 100
        Me.lbl_PrecoPublicoUnitarioLancamento.Text = "Preço Público Unitário " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Lançamento (R$/Kg):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(481, 187)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 36)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "VALORES DE COBRANÇA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIMULADOS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gerarRelatorioButton
        '
        Me.gerarRelatorioButton.Enabled = False
        Me.gerarRelatorioButton.Location = New System.Drawing.Point(531, 389)
        Me.gerarRelatorioButton.Name = "gerarRelatorioButton"
        Me.gerarRelatorioButton.Size = New System.Drawing.Size(92, 23)
        Me.gerarRelatorioButton.TabIndex = 112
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
        Me.MenuStrip1.TabIndex = 113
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
        '_01_01_02_01_MetodologiaVigenteAbertoUsoInterno
        '
        Me.AcceptButton = Me.btt_Calcular
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 491)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.gerarRelatorioButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_PrecoPublicoUnitarioLancamento)
        Me.Controls.Add(Me.lbl_PrecoPublicoUnitarioLancamento)
        Me.Controls.Add(Me.txt_PrecoPublicoUnitarioConsumo)
        Me.Controls.Add(Me.lbl_PrecoPublicoUnitarioConsumo)
        Me.Controls.Add(Me.txt_PrecoPublicoUnitarioCaptacao)
        Me.Controls.Add(Me.lbl_PrecoPublicoUnitario_Captacao)
        Me.Controls.Add(Me.txt_CoeficienteMultiplicadorT)
        Me.Controls.Add(Me.lbl_CoeficienteMultiplicadorT)
        Me.Controls.Add(Me.txt_CoeficienteDeLancamento)
        Me.Controls.Add(Me.lbl_CoeficienteDeLancamento)
        Me.Controls.Add(Me.txt_CoeficienteDeConsumoIrrigacao)
        Me.Controls.Add(Me.lbl_CoeficienteDeConsumoIrrigacao)
        Me.Controls.Add(Me.lvl_DesenvolvidoPor)
        Me.Controls.Add(Me.fig_EVTANIX)
        Me.Controls.Add(Me.fig_DORREFEN)
        Me.Controls.Add(Me.fig_DALVEBEX)
        Me.Controls.Add(Me.lbl_ValorCobradoTotal)
        Me.Controls.Add(Me.lbl_ValorTotal)
        Me.Controls.Add(Me.lbl_ValorCobradoLancamento)
        Me.Controls.Add(Me.lbl_ValorLanc)
        Me.Controls.Add(Me.lbl_ValorCobradoConsumo)
        Me.Controls.Add(Me.lbl_ValorCons)
        Me.Controls.Add(Me.lbl_ValorCobradoCaptacao)
        Me.Controls.Add(Me.lbl_ValorCap)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.txt_ConcentracaoDBO)
        Me.Controls.Add(Me.lbl_ConcentracaoDeDBO)
        Me.Controls.Add(Me.rdbtt_ConcentracaoDeDBO)
        Me.Controls.Add(Me.txt_CargaAnualDBO)
        Me.Controls.Add(Me.lbl_CargaAnualDeDBO)
        Me.Controls.Add(Me.rdbtt_CargaAnualDeDBO)
        Me.Controls.Add(Me.txt_VolumeAnualLancado)
        Me.Controls.Add(Me.lbl_VolumeAnualLancado)
        Me.Controls.Add(Me.txt_VolumeAnualConsumo)
        Me.Controls.Add(Me.lbl_VolumeAnualConsumido)
        Me.Controls.Add(Me.txt_VolumeAnualCaptacao)
        Me.Controls.Add(Me.lbl_VolumeAnualCaptado)
        Me.Controls.Add(Me.cmbx_ClasseCorpoHidrico)
        Me.Controls.Add(Me.lbl_ClasseCorpoHidrico)
        Me.Controls.Add(Me.cmbx_TipoUsuario)
        Me.Controls.Add(Me.lbl_TipoUsuario)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbl_Titulo)
        Me.Controls.Add(Me.btt_Calcular)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 530)
        Me.MinimumSize = New System.Drawing.Size(756, 530)
        Me.Name = "_01_01_02_01_MetodologiaVigenteAbertoUsoInterno"
        Me.Text = "SiCUA - BHSF (Metodologia Vigente >>> Parâmetros Personalizados >>> Uso Interno" & _
    ")"
        CType(Me.fig_EVTANIX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
