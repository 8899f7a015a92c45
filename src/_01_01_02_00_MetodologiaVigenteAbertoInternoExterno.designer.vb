<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _01_01_02_00_MetodologiaVigenteAbertoInternoExterno
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_01_02_00_MetodologiaVigenteAbertoInternoExterno))
        Me.lvl_DesenvolvidoPor = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fig_DALVEBEX = New System.Windows.Forms.PictureBox()
        Me.fig_DORREFEN = New System.Windows.Forms.PictureBox()
        Me.btt_TransposicaoNM = New System.Windows.Forms.Button()
        Me.btt_UsoInternoNM = New System.Windows.Forms.Button()
        Me.lbl_Quest1 = New System.Windows.Forms.Label()
        Me.lbl_Titulo = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lvl_DesenvolvidoPor.TabIndex = 69
        Me.lvl_DesenvolvidoPor.Text = "Desenvolvido por:"
        Me.lvl_DesenvolvidoPor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(538, 444)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 45)
        Me.PictureBox1.TabIndex = 76
        Me.PictureBox1.TabStop = False
        '
        'fig_DALVEBEX
        '
        Me.fig_DALVEBEX.Image = CType(resources.GetObject("fig_DALVEBEX.Image"), System.Drawing.Image)
        Me.fig_DALVEBEX.Location = New System.Drawing.Point(589, 99)
        Me.fig_DALVEBEX.Name = "fig_DALVEBEX"
        Me.fig_DALVEBEX.Size = New System.Drawing.Size(91, 76)
        Me.fig_DALVEBEX.TabIndex = 75
        Me.fig_DALVEBEX.TabStop = False
        '
        'fig_DORREFEN
        '
        Me.fig_DORREFEN.Image = CType(resources.GetObject("fig_DORREFEN.Image"), System.Drawing.Image)
        Me.fig_DORREFEN.Location = New System.Drawing.Point(57, 99)
        Me.fig_DORREFEN.Name = "fig_DORREFEN"
        Me.fig_DORREFEN.Size = New System.Drawing.Size(100, 75)
        Me.fig_DORREFEN.TabIndex = 74
        Me.fig_DORREFEN.TabStop = False
        '
        'btt_TransposicaoNM
        '
        Me.btt_TransposicaoNM.CausesValidation = False
        Me.btt_TransposicaoNM.Image = CType(resources.GetObject("btt_TransposicaoNM.Image"), System.Drawing.Image)
        Me.btt_TransposicaoNM.Location = New System.Drawing.Point(447, 271)
        Me.btt_TransposicaoNM.Name = "btt_TransposicaoNM"
        Me.btt_TransposicaoNM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btt_TransposicaoNM.Size = New System.Drawing.Size(125, 90)
        Me.btt_TransposicaoNM.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.btt_TransposicaoNM, "Ao escolher esta opção, será aberto o módulo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "simulador para transposição" & _
        " da água captada.")
        Me.btt_TransposicaoNM.UseVisualStyleBackColor = True
        '
        'btt_UsoInternoNM
        '
        Me.btt_UsoInternoNM.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.btt_UsoInternoNM.CausesValidation = False
        Me.btt_UsoInternoNM.Image = CType(resources.GetObject("btt_UsoInternoNM.Image"), System.Drawing.Image)
        Me.btt_UsoInternoNM.Location = New System.Drawing.Point(167, 271)
        Me.btt_UsoInternoNM.Name = "btt_UsoInternoNM"
        Me.btt_UsoInternoNM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btt_UsoInternoNM.Size = New System.Drawing.Size(125, 90)
        Me.btt_UsoInternoNM.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.btt_UsoInternoNM, "Ao escolher esta opção, será aberto o módulo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "simulador para Uso Interno da" & _
        " água captada.")
        Me.btt_UsoInternoNM.UseVisualStyleBackColor = True
        '
        'lbl_Quest1
        '
        Me.lbl_Quest1.AutoSize = True
        Me.lbl_Quest1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Quest1.Location = New System.Drawing.Point(195, 221)
        Me.lbl_Quest1.Name = "lbl_Quest1"
        Me.lbl_Quest1.Size = New System.Drawing.Size(348, 19)
        Me.lbl_Quest1.TabIndex = 68
        Me.lbl_Quest1.Text = "Qual o direcionamento para o uso da água captada?"
        Me.lbl_Quest1.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.lbl_Titulo.TabIndex = 65
        Me.lbl_Titulo.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do R" & _
    "io São Francisco"
        Me.lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.JanelasToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(740, 24)
        Me.MenuStrip1.TabIndex = 77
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
        Me.arquivoGerarRelatorioSalvarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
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
        '_01_01_02_00_MetodologiaVigenteAbertoInternoExterno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 491)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lvl_DesenvolvidoPor)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.fig_DALVEBEX)
        Me.Controls.Add(Me.fig_DORREFEN)
        Me.Controls.Add(Me.btt_TransposicaoNM)
        Me.Controls.Add(Me.btt_UsoInternoNM)
        Me.Controls.Add(Me.lbl_Quest1)
        Me.Controls.Add(Me.lbl_Titulo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 530)
        Me.MinimumSize = New System.Drawing.Size(756, 530)
        Me.Name = "_01_01_02_00_MetodologiaVigenteAbertoInternoExterno"
        Me.Text = "SiCUA - BHSF (Metodologia Vigente >>> Parâmetros Personalizados)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvl_DesenvolvidoPor As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents fig_DALVEBEX As System.Windows.Forms.PictureBox
    Friend WithEvents fig_DORREFEN As System.Windows.Forms.PictureBox
    Friend WithEvents btt_TransposicaoNM As System.Windows.Forms.Button
    Friend WithEvents btt_UsoInternoNM As System.Windows.Forms.Button
    Friend WithEvents lbl_Quest1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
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
