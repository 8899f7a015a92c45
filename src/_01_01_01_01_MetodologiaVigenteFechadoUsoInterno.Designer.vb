Partial Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_01_01_01_MetodologiaVigenteFechadoUsoInterno))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_Titulo = New System.Windows.Forms.Label()
        Me.lbl_TipoUsuario = New System.Windows.Forms.Label()
        Me.cmbx_TipoUsuario = New System.Windows.Forms.ComboBox()
        Me.lbl_ClasseCorpoHidrico = New System.Windows.Forms.Label()
        Me.cmbx_ClasseCorpoHidrico = New System.Windows.Forms.ComboBox()
        Me.lbl_VolumeAnualCaptado = New System.Windows.Forms.Label()
        Me.txt_VolumeAnualCaptacao = New System.Windows.Forms.TextBox()
        Me.lbl_VolumeAnualConsumido = New System.Windows.Forms.Label()
        Me.txt_VolumeAnualConsumo = New System.Windows.Forms.TextBox()
        Me.lbl_VolumeAnualLancado = New System.Windows.Forms.Label()
        Me.txt_VolumeAnualLancado = New System.Windows.Forms.TextBox()
        Me.rdbtt_CargaAnualDeDBO = New System.Windows.Forms.RadioButton()
        Me.lbl_CargaAnualDeDBO = New System.Windows.Forms.Label()
        Me.txt_CargaAnualDBO = New System.Windows.Forms.TextBox()
        Me.rdbtt_ConcentracaoDeDBO = New System.Windows.Forms.RadioButton()
        Me.lbl_ConcentracaoDeDBO = New System.Windows.Forms.Label()
        Me.txt_ConcentracaoDBO = New System.Windows.Forms.TextBox()
        Me.btt_Calcular = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lbl_ValorCobrado = New System.Windows.Forms.Label()
        Me.lbl_ValorCap = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoCaptacao = New System.Windows.Forms.Label()
        Me.lbl_ValorCons = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoConsumo = New System.Windows.Forms.Label()
        Me.lbl_ValorLanc = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoLancamento = New System.Windows.Forms.Label()
        Me.lbl_ValorTotal = New System.Windows.Forms.Label()
        Me.lbl_ValorCobradoTotal = New System.Windows.Forms.Label()
        Me.fig_EVTANIX = New System.Windows.Forms.PictureBox()
        Me.fig_DALVEBEX = New System.Windows.Forms.PictureBox()
        Me.fig_DORREFEN = New System.Windows.Forms.PictureBox()
        Me.lvl_DesenvolvidoPor = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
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
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_EVTANIX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(57, 179)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(205, 239)
        Me.PictureBox1.TabIndex = 30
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
        Me.lbl_Titulo.TabIndex = 19
        Me.lbl_Titulo.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do Rio São F" & _
    "rancisco"
        Me.lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TipoUsuario
        '
        Me.lbl_TipoUsuario.AutoSize = True
        Me.lbl_TipoUsuario.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_TipoUsuario.Location = New System.Drawing.Point(69, 191)
        Me.lbl_TipoUsuario.Name = "lbl_TipoUsuario"
        Me.lbl_TipoUsuario.Size = New System.Drawing.Size(73, 13)
        Me.lbl_TipoUsuario.TabIndex = 20
        Me.lbl_TipoUsuario.Text = "Tipo Usuário :"
        '
        'cmbx_TipoUsuario
        '
        Me.cmbx_TipoUsuario.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbx_TipoUsuario.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbx_TipoUsuario.FormattingEnabled = True
        Me.cmbx_TipoUsuario.Items.AddRange(New Object() {"Selecione", "Aquicultura", "Dessedentação Animal", "Indústria", "Irrigação", "Mineração", "Saneamento", "Outro"})
        Me.cmbx_TipoUsuario.Location = New System.Drawing.Point(160, 189)
        Me.cmbx_TipoUsuario.Name = "cmbx_TipoUsuario"
        Me.cmbx_TipoUsuario.Size = New System.Drawing.Size(95, 21)
        Me.cmbx_TipoUsuario.TabIndex = 21
        Me.cmbx_TipoUsuario.Text = "Selecione"
        '
        'lbl_ClasseCorpoHidrico
        '
        Me.lbl_ClasseCorpoHidrico.AutoSize = True
        Me.lbl_ClasseCorpoHidrico.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ClasseCorpoHidrico.Location = New System.Drawing.Point(69, 213)
        Me.lbl_ClasseCorpoHidrico.Name = "lbl_ClasseCorpoHidrico"
        Me.lbl_ClasseCorpoHidrico.Size = New System.Drawing.Size(85, 26)
        Me.lbl_ClasseCorpoHidrico.TabIndex = 22
        Me.lbl_ClasseCorpoHidrico.Text = "Classe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Corpo Hídrico) :"
        '
        'cmbx_ClasseCorpoHidrico
        '
        Me.cmbx_ClasseCorpoHidrico.FormattingEnabled = True
        Me.cmbx_ClasseCorpoHidrico.Items.AddRange(New Object() {"Selecione", "Classe I", "Classe II", "Classe III", "Classe IV"})
        Me.cmbx_ClasseCorpoHidrico.Location = New System.Drawing.Point(160, 218)
        Me.cmbx_ClasseCorpoHidrico.Name = "cmbx_ClasseCorpoHidrico"
        Me.cmbx_ClasseCorpoHidrico.Size = New System.Drawing.Size(95, 21)
        Me.cmbx_ClasseCorpoHidrico.TabIndex = 23
        Me.cmbx_ClasseCorpoHidrico.Text = "Selecione"
        '
        'lbl_VolumeAnualCaptado
        '
        Me.lbl_VolumeAnualCaptado.AutoSize = True
        Me.lbl_VolumeAnualCaptado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_VolumeAnualCaptado.Location = New System.Drawing.Point(69, 248)
        Me.lbl_VolumeAnualCaptado.Name = "lbl_VolumeAnualCaptado"
        Me.lbl_VolumeAnualCaptado.Size = New System.Drawing.Size(96, 26)
        Me.lbl_VolumeAnualCaptado.TabIndex = 24
        Me.lbl_VolumeAnualCaptado.Text = "Volume Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Captado (m³/ano) :"
        '
        'txt_VolumeAnualCaptacao
        '
        Me.txt_VolumeAnualCaptacao.Enabled = False
        Me.txt_VolumeAnualCaptacao.Location = New System.Drawing.Point(178, 253)
        Me.txt_VolumeAnualCaptacao.MaxLength = 12
        Me.txt_VolumeAnualCaptacao.Name = "txt_VolumeAnualCaptacao"
        Me.txt_VolumeAnualCaptacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_VolumeAnualCaptacao.Size = New System.Drawing.Size(77, 20)
        Me.txt_VolumeAnualCaptacao.TabIndex = 25
        Me.txt_VolumeAnualCaptacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_VolumeAnualConsumido
        '
        Me.lbl_VolumeAnualConsumido.AutoSize = True
        Me.lbl_VolumeAnualConsumido.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_VolumeAnualConsumido.Location = New System.Drawing.Point(69, 283)
        Me.lbl_VolumeAnualConsumido.Name = "lbl_VolumeAnualConsumido"
        Me.lbl_VolumeAnualConsumido.Size = New System.Drawing.Size(108, 26)
        Me.lbl_VolumeAnualConsumido.TabIndex = 26
        Me.lbl_VolumeAnualConsumido.Text = "Volume Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consumido (m³/ano) :"
        '
        'txt_VolumeAnualConsumo
        '
        Me.txt_VolumeAnualConsumo.Enabled = False
        Me.txt_VolumeAnualConsumo.Location = New System.Drawing.Point(178, 286)
        Me.txt_VolumeAnualConsumo.MaxLength = 12
        Me.txt_VolumeAnualConsumo.Name = "txt_VolumeAnualConsumo"
        Me.txt_VolumeAnualConsumo.Size = New System.Drawing.Size(77, 20)
        Me.txt_VolumeAnualConsumo.TabIndex = 27
        Me.txt_VolumeAnualConsumo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_VolumeAnualLancado
        '
        Me.lbl_VolumeAnualLancado.AutoSize = True
        Me.lbl_VolumeAnualLancado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_VolumeAnualLancado.Location = New System.Drawing.Point(69, 318)
        Me.lbl_VolumeAnualLancado.Name = "lbl_VolumeAnualLancado"
        Me.lbl_VolumeAnualLancado.Size = New System.Drawing.Size(98, 26)
        Me.lbl_VolumeAnualLancado.TabIndex = 28
        Me.lbl_VolumeAnualLancado.Text = "Volume Anual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lançado (m³/ano) :"
        '
        'txt_VolumeAnualLancado
        '
        Me.txt_VolumeAnualLancado.Enabled = False
        Me.txt_VolumeAnualLancado.Location = New System.Drawing.Point(178, 321)
        Me.txt_VolumeAnualLancado.MaxLength = 12
        Me.txt_VolumeAnualLancado.Name = "txt_VolumeAnualLancado"
        Me.txt_VolumeAnualLancado.Size = New System.Drawing.Size(77, 20)
        Me.txt_VolumeAnualLancado.TabIndex = 29
        Me.txt_VolumeAnualLancado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdbtt_CargaAnualDeDBO
        '
        Me.rdbtt_CargaAnualDeDBO.AutoSize = True
        Me.rdbtt_CargaAnualDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rdbtt_CargaAnualDeDBO.Enabled = False
        Me.rdbtt_CargaAnualDeDBO.Location = New System.Drawing.Point(64, 360)
        Me.rdbtt_CargaAnualDeDBO.Name = "rdbtt_CargaAnualDeDBO"
        Me.rdbtt_CargaAnualDeDBO.Size = New System.Drawing.Size(14, 13)
        Me.rdbtt_CargaAnualDeDBO.TabIndex = 30
        Me.rdbtt_CargaAnualDeDBO.TabStop = True
        Me.rdbtt_CargaAnualDeDBO.UseVisualStyleBackColor = False
        '
        'lbl_CargaAnualDeDBO
        '
        Me.lbl_CargaAnualDeDBO.AutoSize = True
        Me.lbl_CargaAnualDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_CargaAnualDeDBO.Location = New System.Drawing.Point(80, 353)
        Me.lbl_CargaAnualDeDBO.Name = "lbl_CargaAnualDeDBO"
        Me.lbl_CargaAnualDeDBO.Size = New System.Drawing.Size(81, 26)
        Me.lbl_CargaAnualDeDBO.TabIndex = 31
        Me.lbl_CargaAnualDeDBO.Text = "Carga Anual de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DBO (Kg/ano) :"
        '
        'txt_CargaAnualDBO
        '
        Me.txt_CargaAnualDBO.Enabled = False
        Me.txt_CargaAnualDBO.Location = New System.Drawing.Point(178, 356)
        Me.txt_CargaAnualDBO.MaxLength = 12
        Me.txt_CargaAnualDBO.Name = "txt_CargaAnualDBO"
        Me.txt_CargaAnualDBO.Size = New System.Drawing.Size(77, 20)
        Me.txt_CargaAnualDBO.TabIndex = 32
        Me.txt_CargaAnualDBO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdbtt_ConcentracaoDeDBO
        '
        Me.rdbtt_ConcentracaoDeDBO.AutoSize = True
        Me.rdbtt_ConcentracaoDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rdbtt_ConcentracaoDeDBO.Enabled = False
        Me.rdbtt_ConcentracaoDeDBO.Location = New System.Drawing.Point(64, 389)
        Me.rdbtt_ConcentracaoDeDBO.Name = "rdbtt_ConcentracaoDeDBO"
        Me.rdbtt_ConcentracaoDeDBO.Size = New System.Drawing.Size(14, 13)
        Me.rdbtt_ConcentracaoDeDBO.TabIndex = 33
        Me.rdbtt_ConcentracaoDeDBO.TabStop = True
        Me.rdbtt_ConcentracaoDeDBO.UseVisualStyleBackColor = False
        '
        'lbl_ConcentracaoDeDBO
        '
        Me.lbl_ConcentracaoDeDBO.AutoSize = True
        Me.lbl_ConcentracaoDeDBO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ConcentracaoDeDBO.Location = New System.Drawing.Point(80, 382)
        Me.lbl_ConcentracaoDeDBO.Name = "lbl_ConcentracaoDeDBO"
        Me.lbl_ConcentracaoDeDBO.Size = New System.Drawing.Size(92, 26)
        Me.lbl_ConcentracaoDeDBO.TabIndex = 34
        Me.lbl_ConcentracaoDeDBO.Text = "Concentração de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DBO (Kg/m³) :"
        '
        'txt_ConcentracaoDBO
        '
        Me.txt_ConcentracaoDBO.Enabled = False
        Me.txt_ConcentracaoDBO.Location = New System.Drawing.Point(178, 385)
        Me.txt_ConcentracaoDBO.MaxLength = 12
        Me.txt_ConcentracaoDBO.Name = "txt_ConcentracaoDBO"
        Me.txt_ConcentracaoDBO.Size = New System.Drawing.Size(77, 20)
        Me.txt_ConcentracaoDBO.TabIndex = 35
        Me.txt_ConcentracaoDBO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btt_Calcular
        '
        Me.btt_Calcular.Enabled = False
        Me.btt_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btt_Calcular.Location = New System.Drawing.Point(322, 133)
        Me.btt_Calcular.Name = "btt_Calcular"
        Me.btt_Calcular.Size = New System.Drawing.Size(92, 40)
        Me.btt_Calcular.TabIndex = 36
        Me.btt_Calcular.Text = "CALCULAR"
        Me.btt_Calcular.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox3.Location = New System.Drawing.Point(475, 179)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(205, 239)
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        '
        'lbl_ValorCobrado
        '
        Me.lbl_ValorCobrado.AutoSize = True
        Me.lbl_ValorCobrado.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCobrado.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorCobrado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_ValorCobrado.Location = New System.Drawing.Point(481, 187)
        Me.lbl_ValorCobrado.Name = "lbl_ValorCobrado"
        Me.lbl_ValorCobrado.Size = New System.Drawing.Size(192, 36)
        Me.lbl_ValorCobrado.TabIndex = 37
        Me.lbl_ValorCobrado.Text = "VALORES DE COBRANÇA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIMULADOS"
        Me.lbl_ValorCobrado.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCap
        '
        Me.lbl_ValorCap.AutoSize = True
        Me.lbl_ValorCap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCap.Location = New System.Drawing.Point(499, 227)
        Me.lbl_ValorCap.Name = "lbl_ValorCap"
        Me.lbl_ValorCap.Size = New System.Drawing.Size(59, 13)
        Me.lbl_ValorCap.TabIndex = 38
        Me.lbl_ValorCap.Text = "Captação :"
        '
        'lbl_ValorCobradoCaptacao
        '
        Me.lbl_ValorCobradoCaptacao.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoCaptacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoCaptacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoCaptacao.Location = New System.Drawing.Point(499, 243)
        Me.lbl_ValorCobradoCaptacao.Name = "lbl_ValorCobradoCaptacao"
        Me.lbl_ValorCobradoCaptacao.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoCaptacao.TabIndex = 39
        Me.lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
        Me.lbl_ValorCobradoCaptacao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorCons
        '
        Me.lbl_ValorCons.AutoSize = True
        Me.lbl_ValorCons.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorCons.Location = New System.Drawing.Point(499, 266)
        Me.lbl_ValorCons.Name = "lbl_ValorCons"
        Me.lbl_ValorCons.Size = New System.Drawing.Size(57, 13)
        Me.lbl_ValorCons.TabIndex = 40
        Me.lbl_ValorCons.Text = "Consumo :"
        Me.lbl_ValorCons.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoConsumo
        '
        Me.lbl_ValorCobradoConsumo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoConsumo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoConsumo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoConsumo.Location = New System.Drawing.Point(499, 282)
        Me.lbl_ValorCobradoConsumo.Name = "lbl_ValorCobradoConsumo"
        Me.lbl_ValorCobradoConsumo.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoConsumo.TabIndex = 41
        Me.lbl_ValorCobradoConsumo.Text = "R$ 0,00"
        Me.lbl_ValorCobradoConsumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorLanc
        '
        Me.lbl_ValorLanc.AutoSize = True
        Me.lbl_ValorLanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorLanc.Location = New System.Drawing.Point(499, 304)
        Me.lbl_ValorLanc.Name = "lbl_ValorLanc"
        Me.lbl_ValorLanc.Size = New System.Drawing.Size(72, 13)
        Me.lbl_ValorLanc.TabIndex = 42
        Me.lbl_ValorLanc.Text = "Lançamento :"
        Me.lbl_ValorLanc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoLancamento
        '
        Me.lbl_ValorCobradoLancamento.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoLancamento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoLancamento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoLancamento.Location = New System.Drawing.Point(499, 320)
        Me.lbl_ValorCobradoLancamento.Name = "lbl_ValorCobradoLancamento"
        Me.lbl_ValorCobradoLancamento.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoLancamento.TabIndex = 43
        Me.lbl_ValorCobradoLancamento.Text = "R$ 0,00"
        Me.lbl_ValorCobradoLancamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ValorTotal
        '
        Me.lbl_ValorTotal.AutoSize = True
        Me.lbl_ValorTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ValorTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorTotal.Location = New System.Drawing.Point(499, 343)
        Me.lbl_ValorTotal.Name = "lbl_ValorTotal"
        Me.lbl_ValorTotal.Size = New System.Drawing.Size(60, 19)
        Me.lbl_ValorTotal.TabIndex = 44
        Me.lbl_ValorTotal.Text = "TOTAL :"
        Me.lbl_ValorTotal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ValorCobradoTotal
        '
        Me.lbl_ValorCobradoTotal.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ValorCobradoTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ValorCobradoTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ValorCobradoTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ValorCobradoTotal.Location = New System.Drawing.Point(499, 365)
        Me.lbl_ValorCobradoTotal.Name = "lbl_ValorCobradoTotal"
        Me.lbl_ValorCobradoTotal.Size = New System.Drawing.Size(156, 20)
        Me.lbl_ValorCobradoTotal.TabIndex = 45
        Me.lbl_ValorCobradoTotal.Text = "R$ 0,00"
        Me.lbl_ValorCobradoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fig_EVTANIX
        '
        Me.fig_EVTANIX.BackColor = System.Drawing.Color.Transparent
        Me.fig_EVTANIX.Image = CType(resources.GetObject("fig_EVTANIX.Image"), System.Drawing.Image)
        Me.fig_EVTANIX.Location = New System.Drawing.Point(538, 444)
        Me.fig_EVTANIX.Name = "fig_EVTANIX"
        Me.fig_EVTANIX.Size = New System.Drawing.Size(144, 45)
        Me.fig_EVTANIX.TabIndex = 16
        Me.fig_EVTANIX.TabStop = False
        '
        'fig_DALVEBEX
        '
        Me.fig_DALVEBEX.BackColor = System.Drawing.Color.Transparent
        Me.fig_DALVEBEX.Image = CType(resources.GetObject("fig_DALVEBEX.Image"), System.Drawing.Image)
        Me.fig_DALVEBEX.Location = New System.Drawing.Point(589, 98)
        Me.fig_DALVEBEX.Name = "fig_DALVEBEX"
        Me.fig_DALVEBEX.Size = New System.Drawing.Size(91, 76)
        Me.fig_DALVEBEX.TabIndex = 18
        Me.fig_DALVEBEX.TabStop = False
        '
        'fig_DORREFEN
        '
        Me.fig_DORREFEN.BackColor = System.Drawing.Color.Transparent
        Me.fig_DORREFEN.Image = CType(resources.GetObject("fig_DORREFEN.Image"), System.Drawing.Image)
        Me.fig_DORREFEN.Location = New System.Drawing.Point(57, 99)
        Me.fig_DORREFEN.Name = "fig_DORREFEN"
        Me.fig_DORREFEN.Size = New System.Drawing.Size(100, 75)
        Me.fig_DORREFEN.TabIndex = 17
        Me.fig_DORREFEN.TabStop = False
        '
        'lvl_DesenvolvidoPor
        '
        Me.lvl_DesenvolvidoPor.AutoSize = True
        Me.lvl_DesenvolvidoPor.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lvl_DesenvolvidoPor.Location = New System.Drawing.Point(535, 428)
        Me.lvl_DesenvolvidoPor.Name = "lvl_DesenvolvidoPor"
        Me.lvl_DesenvolvidoPor.Size = New System.Drawing.Size(93, 13)
        Me.lvl_DesenvolvidoPor.TabIndex = 46
        Me.lvl_DesenvolvidoPor.Text = "Desenvolvido por:"
        Me.lvl_DesenvolvidoPor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(266, 179)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(205, 239)
        Me.PictureBox4.TabIndex = 69
        Me.PictureBox4.TabStop = False
        '
        'gerarRelatorioButton
        '
        Me.gerarRelatorioButton.Enabled = False
        Me.gerarRelatorioButton.Location = New System.Drawing.Point(531, 391)
        Me.gerarRelatorioButton.Name = "gerarRelatorioButton"
        Me.gerarRelatorioButton.Size = New System.Drawing.Size(92, 23)
        Me.gerarRelatorioButton.TabIndex = 70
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
        Me.MenuStrip1.TabIndex = 71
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
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        '_01_01_01_01_MetodologiaVigenteFechadoUsoInterno
        '
        Me.AcceptButton = Me.btt_Calcular
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 491)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.gerarRelatorioButton)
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
        Me.Controls.Add(Me.lbl_ValorCobrado)
        Me.Controls.Add(Me.PictureBox3)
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
        Me.Controls.Add(Me.PictureBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 530)
        Me.MinimumSize = New System.Drawing.Size(756, 530)
        Me.Name = "_01_01_01_01_MetodologiaVigenteFechadoUsoInterno"
        Me.Text = "SiCUA - BHSF (Metodologia Vigente >>> Parâmetros Predefinidos >>> Uso Interno)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_EVTANIX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
