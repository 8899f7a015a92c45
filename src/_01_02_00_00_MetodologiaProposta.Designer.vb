<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _01_02_00_00_MetodologiaProposta
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_02_00_00_MetodologiaProposta))
        Me.tituloLabel = New System.Windows.Forms.Label()
        Me.desenvolvidoPorLabel = New System.Windows.Forms.Label()
        Me.welteRenPictureBox = New System.Windows.Forms.PictureBox()
        Me.VeldaNorPictureBox = New System.Windows.Forms.PictureBox()
        Me.fenlaTixPictureBox = New System.Windows.Forms.PictureBox()
        Me.transposicaoButton = New System.Windows.Forms.Button()
        Me.usoInternoButton = New System.Windows.Forms.Button()
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel = New System.Windows.Forms.Label()
        Me.PCHButton = New System.Windows.Forms.Button()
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
        CType(Me.welteRenPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeldaNorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenlaTixPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.tituloLabel.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do R" & _
    "io São Francisco"
        Me.tituloLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'desenvolvidoPorLabel
        '
        Me.desenvolvidoPorLabel.AutoSize = True
        Me.desenvolvidoPorLabel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.desenvolvidoPorLabel.Location = New System.Drawing.Point(535, 428)
        Me.desenvolvidoPorLabel.Name = "desenvolvidoPorLabel"
        Me.desenvolvidoPorLabel.Size = New System.Drawing.Size(93, 13)
        Me.desenvolvidoPorLabel.TabIndex = 1
        Me.desenvolvidoPorLabel.Text = "Desenvolvido por:"
        Me.desenvolvidoPorLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'welteRenPictureBox
        '
        Me.welteRenPictureBox.Image = CType(resources.GetObject("welteRenPictureBox.Image"), System.Drawing.Image)
        Me.welteRenPictureBox.Location = New System.Drawing.Point(538, 444)
        Me.welteRenPictureBox.Name = "welteRenPictureBox"
        Me.welteRenPictureBox.Size = New System.Drawing.Size(144, 45)
        Me.welteRenPictureBox.TabIndex = 21
        Me.welteRenPictureBox.TabStop = False
        '
        'VeldaNorPictureBox
        '
        Me.VeldaNorPictureBox.Image = CType(resources.GetObject("VeldaNorPictureBox.Image"), System.Drawing.Image)
        Me.VeldaNorPictureBox.Location = New System.Drawing.Point(589, 99)
        Me.VeldaNorPictureBox.Name = "VeldaNorPictureBox"
        Me.VeldaNorPictureBox.Size = New System.Drawing.Size(91, 76)
        Me.VeldaNorPictureBox.TabIndex = 20
        Me.VeldaNorPictureBox.TabStop = False
        '
        'fenlaTixPictureBox
        '
        Me.fenlaTixPictureBox.Image = CType(resources.GetObject("fenlaTixPictureBox.Image"), System.Drawing.Image)
        Me.fenlaTixPictureBox.Location = New System.Drawing.Point(57, 99)
        Me.fenlaTixPictureBox.Name = "fenlaTixPictureBox"
        Me.fenlaTixPictureBox.Size = New System.Drawing.Size(100, 75)
        Me.fenlaTixPictureBox.TabIndex = 19
        Me.fenlaTixPictureBox.TabStop = False
        '
        'transposicaoButton
        '
        Me.transposicaoButton.CausesValidation = False
        Me.transposicaoButton.Image = CType(resources.GetObject("transposicaoButton.Image"), System.Drawing.Image)
        Me.transposicaoButton.Location = New System.Drawing.Point(448, 271)
        Me.transposicaoButton.Name = "transposicaoButton"
        Me.transposicaoButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.transposicaoButton.Size = New System.Drawing.Size(125, 90)
        Me.transposicaoButton.TabIndex = 6
        Me.transposicaoButton.UseVisualStyleBackColor = True
        '
        'usoInternoButton
        '
        Me.usoInternoButton.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.usoInternoButton.CausesValidation = False
        Me.usoInternoButton.Image = CType(resources.GetObject("usoInternoButton.Image"), System.Drawing.Image)
        Me.usoInternoButton.Location = New System.Drawing.Point(168, 271)
        Me.usoInternoButton.Name = "usoInternoButton"
        Me.usoInternoButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.usoInternoButton.Size = New System.Drawing.Size(125, 90)
        Me.usoInternoButton.TabIndex = 4
        Me.usoInternoButton.UseVisualStyleBackColor = True
        '
        'qualDirecionamentoParaOUsoDaAguaCaptadaLabel
        '
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.AutoSize = True
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.Location = New System.Drawing.Point(195, 221)
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.Name = "qualDirecionamentoParaOUsoDaAguaCaptadaLabel"
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.Size = New System.Drawing.Size(348, 19)
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.TabIndex = 3
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.Text = "Qual o direcionamento para o uso da água captada?"
        Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PCHButton
        '
        Me.PCHButton.CausesValidation = False
        Me.PCHButton.Image = CType(resources.GetObject("PCHButton.Image"), System.Drawing.Image)
        Me.PCHButton.Location = New System.Drawing.Point(308, 271)
        Me.PCHButton.Name = "PCHButton"
        Me.PCHButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PCHButton.Size = New System.Drawing.Size(125, 90)
        Me.PCHButton.TabIndex = 5
        Me.PCHButton.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.JanelasToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(740, 24)
        Me.MenuStrip1.TabIndex = 22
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
        '_01_02_00_00_MetodologiaProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 491)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PCHButton)
        Me.Controls.Add(Me.desenvolvidoPorLabel)
        Me.Controls.Add(Me.welteRenPictureBox)
        Me.Controls.Add(Me.VeldaNorPictureBox)
        Me.Controls.Add(Me.fenlaTixPictureBox)
        Me.Controls.Add(Me.transposicaoButton)
        Me.Controls.Add(Me.usoInternoButton)
        Me.Controls.Add(Me.qualDirecionamentoParaOUsoDaAguaCaptadaLabel)
        Me.Controls.Add(Me.tituloLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 530)
        Me.MinimumSize = New System.Drawing.Size(756, 530)
        Me.Name = "_01_02_00_00_MetodologiaProposta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SiCUA - BHSF (Nova Metodologia)"
        CType(Me.welteRenPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeldaNorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenlaTixPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tituloLabel As System.Windows.Forms.Label
    Friend WithEvents desenvolvidoPorLabel As System.Windows.Forms.Label
    Friend WithEvents welteRenPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VeldaNorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents fenlaTixPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents transposicaoButton As System.Windows.Forms.Button
    Friend WithEvents usoInternoButton As System.Windows.Forms.Button
    Friend WithEvents qualDirecionamentoParaOUsoDaAguaCaptadaLabel As System.Windows.Forms.Label
    Friend WithEvents PCHButton As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArquivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents arquivoGerarRelatorioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents arquivoGerarRelatorioSalvarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents arquivoFecharToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents arquivoSairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JanelasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasInicioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents janelasMetologiaVigenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaUsoInternoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaPCHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaTransposiçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasMetodologiaDeOutrasBaciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents janelasOutrasBaciasParanaíbaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ajudaManualDoUsuárioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreOSiCUAToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ajudaContratosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ajudaSobreSiCUAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto04SimuladorDaCobrançaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
