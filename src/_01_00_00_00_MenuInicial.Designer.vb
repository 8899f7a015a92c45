<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _01_00_00_00_MenuInicial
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_01_00_00_00_MenuInicial))
        Me.lbl_Titulo = New System.Windows.Forms.Label()
        Me.lbl_Inst1 = New System.Windows.Forms.Label()
        Me.btt_MetodologiaVigente = New System.Windows.Forms.Button()
        Me.btt_NovaMetodologia = New System.Windows.Forms.Button()
        Me.btt_MetodologiaDeOutrasBacias = New System.Windows.Forms.Button()
        Me.fig_DORREFEN = New System.Windows.Forms.PictureBox()
        Me.fig_DALVEBEX = New System.Windows.Forms.PictureBox()
        Me.Fig_EVTANIXEngenharia = New System.Windows.Forms.PictureBox()
        Me.lvl_DesenvolvidoPor = New System.Windows.Forms.Label()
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
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fig_EVTANIXEngenharia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.lbl_Titulo.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do Rio São Fran" & _
    "cisco"
        Me.lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Inst1
        '
        Me.lbl_Inst1.AutoSize = True
        Me.lbl_Inst1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inst1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inst1.Location = New System.Drawing.Point(97, 207)
        Me.lbl_Inst1.Name = "lbl_Inst1"
        Me.lbl_Inst1.Size = New System.Drawing.Size(565, 19)
        Me.lbl_Inst1.TabIndex = 1
        Me.lbl_Inst1.Text = "Escolha a metodologia a ser utilizada na simulação de cobrança pelo uso da água:"
        Me.lbl_Inst1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btt_MetodologiaVigente
        '
        Me.btt_MetodologiaVigente.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.btt_MetodologiaVigente.BackColor = System.Drawing.Color.Transparent
        Me.btt_MetodologiaVigente.CausesValidation = False
        Me.btt_MetodologiaVigente.Image = CType(resources.GetObject("btt_MetodologiaVigente.Image"), System.Drawing.Image)
        Me.btt_MetodologiaVigente.Location = New System.Drawing.Point(101, 246)
        Me.btt_MetodologiaVigente.Name = "btt_MetodologiaVigente"
        Me.btt_MetodologiaVigente.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btt_MetodologiaVigente.Size = New System.Drawing.Size(145, 110)
        Me.btt_MetodologiaVigente.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btt_MetodologiaVigente, "Ao escolher esta metodologia, serão carregados os mecanismos de cobrança, institu" & _
        "ídos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Deliberação DORREFEN N° 40 de 31 de outubro de 2008 e em seus Anexos I" & _
        " e II.")
        Me.btt_MetodologiaVigente.UseVisualStyleBackColor = False
        '
        'btt_NovaMetodologia
        '
        Me.btt_NovaMetodologia.BackColor = System.Drawing.Color.Transparent
        Me.btt_NovaMetodologia.CausesValidation = False
        Me.btt_NovaMetodologia.Image = CType(resources.GetObject("btt_NovaMetodologia.Image"), System.Drawing.Image)
        Me.btt_NovaMetodologia.Location = New System.Drawing.Point(307, 246)
        Me.btt_NovaMetodologia.Name = "btt_NovaMetodologia"
        Me.btt_NovaMetodologia.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btt_NovaMetodologia.Size = New System.Drawing.Size(145, 110)
        Me.btt_NovaMetodologia.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btt_NovaMetodologia, "Ao escolher esta metodologia, serão carrregados os mecanismos de cobrança" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "propostos no Produto - 0" & _
        "2 pela EVTANIX Engenharia, com base no Anexo I do " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Termo de Referência do Ato Convocatório" & _
        " N° 002/2016.")
        Me.btt_NovaMetodologia.UseVisualStyleBackColor = False
        '
        'btt_MetodologiaDeOutrasBacias
        '
        Me.btt_MetodologiaDeOutrasBacias.BackColor = System.Drawing.Color.Transparent
        Me.btt_MetodologiaDeOutrasBacias.Image = CType(resources.GetObject("btt_MetodologiaDeOutrasBacias.Image"), System.Drawing.Image)
        Me.btt_MetodologiaDeOutrasBacias.Location = New System.Drawing.Point(513, 246)
        Me.btt_MetodologiaDeOutrasBacias.Name = "btt_MetodologiaDeOutrasBacias"
        Me.btt_MetodologiaDeOutrasBacias.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btt_MetodologiaDeOutrasBacias.Size = New System.Drawing.Size(145, 110)
        Me.btt_MetodologiaDeOutrasBacias.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btt_MetodologiaDeOutrasBacias, "Ao escolher esta metodologia, serão carregados os mecanismos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de cobrança propostos em outras Ba" & _
        "cias Hidrográficas.")
        Me.btt_MetodologiaDeOutrasBacias.UseVisualStyleBackColor = False
        '
        'fig_DORREFEN
        '
        Me.fig_DORREFEN.BackColor = System.Drawing.Color.Transparent
        Me.fig_DORREFEN.Image = CType(resources.GetObject("fig_DORREFEN.Image"), System.Drawing.Image)
        Me.fig_DORREFEN.Location = New System.Drawing.Point(57, 99)
        Me.fig_DORREFEN.Name = "fig_DORREFEN"
        Me.fig_DORREFEN.Size = New System.Drawing.Size(100, 75)
        Me.fig_DORREFEN.TabIndex = 5
        Me.fig_DORREFEN.TabStop = False
        '
        'fig_DALVEBEX
        '
        Me.fig_DALVEBEX.BackColor = System.Drawing.Color.Transparent
        Me.fig_DALVEBEX.Image = CType(resources.GetObject("fig_DALVEBEX.Image"), System.Drawing.Image)
        Me.fig_DALVEBEX.Location = New System.Drawing.Point(589, 98)
        Me.fig_DALVEBEX.Name = "fig_DALVEBEX"
        Me.fig_DALVEBEX.Size = New System.Drawing.Size(91, 76)
        Me.fig_DALVEBEX.TabIndex = 6
        Me.fig_DALVEBEX.TabStop = False
        '
        'Fig_EVTANIXEngenharia
        '
        Me.Fig_EVTANIXEngenharia.BackColor = System.Drawing.Color.Transparent
        Me.Fig_EVTANIXEngenharia.Image = CType(resources.GetObject("Fig_EVTANIXEngenharia.Image"), System.Drawing.Image)
        Me.Fig_EVTANIXEngenharia.Location = New System.Drawing.Point(538, 444)
        Me.Fig_EVTANIXEngenharia.Name = "Fig_EVTANIXEngenharia"
        Me.Fig_EVTANIXEngenharia.Size = New System.Drawing.Size(144, 45)
        Me.Fig_EVTANIXEngenharia.TabIndex = 7
        Me.Fig_EVTANIXEngenharia.TabStop = False
        '
        'lvl_DesenvolvidoPor
        '
        Me.lvl_DesenvolvidoPor.AutoSize = True
        Me.lvl_DesenvolvidoPor.BackColor = System.Drawing.Color.Transparent
        Me.lvl_DesenvolvidoPor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvl_DesenvolvidoPor.Location = New System.Drawing.Point(535, 428)
        Me.lvl_DesenvolvidoPor.Name = "lvl_DesenvolvidoPor"
        Me.lvl_DesenvolvidoPor.Size = New System.Drawing.Size(93, 13)
        Me.lvl_DesenvolvidoPor.TabIndex = 2
        Me.lvl_DesenvolvidoPor.Text = "Desenvolvido por:"
        Me.lvl_DesenvolvidoPor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.JanelasToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(740, 24)
        Me.MenuStrip1.TabIndex = 8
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
        Me.arquivoFecharToolStripMenuItem.Enabled = False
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
        Me.janelasInicioToolStripMenuItem.Enabled = False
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
        '_01_00_00_00_MenuInicial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(740, 491)
        Me.Controls.Add(Me.lvl_DesenvolvidoPor)
        Me.Controls.Add(Me.Fig_EVTANIXEngenharia)
        Me.Controls.Add(Me.fig_DALVEBEX)
        Me.Controls.Add(Me.fig_DORREFEN)
        Me.Controls.Add(Me.btt_MetodologiaDeOutrasBacias)
        Me.Controls.Add(Me.btt_NovaMetodologia)
        Me.Controls.Add(Me.btt_MetodologiaVigente)
        Me.Controls.Add(Me.lbl_Inst1)
        Me.Controls.Add(Me.lbl_Titulo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(756, 530)
        Me.MinimumSize = New System.Drawing.Size(756, 530)
        Me.Name = "_01_00_00_00_MenuInicial"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SiCUA - BHSF"
        CType(Me.fig_DORREFEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fig_DALVEBEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fig_EVTANIXEngenharia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Titulo As Label
    Friend WithEvents lbl_Inst1 As Label
    Friend WithEvents btt_MetodologiaVigente As Button
    Friend WithEvents btt_NovaMetodologia As Button
    Friend WithEvents btt_MetodologiaDeOutrasBacias As Button
    Friend WithEvents fig_DORREFEN As PictureBox
    Friend WithEvents fig_DALVEBEX As PictureBox
    Friend WithEvents Fig_EVTANIXEngenharia As PictureBox
    Friend WithEvents lvl_DesenvolvidoPor As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArquivoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents arquivoGerarRelatorioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents arquivoGerarRelatorioSalvarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents arquivoSairToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JanelasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaUsoInternoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaPCHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasNovaMetodologiaTransposiçãoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaDeOutrasBaciasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasOutrasBaciasParanaíbaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ajudaManualDoUsuárioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ajudaContratosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents arquivoFecharToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasInicioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents janelasMetologiaVigenteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParâmetrosPredefinidosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParâmetrosPersonalizadosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SobreOSiCUAToolStripMenuItem As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ajudaSobreSiCUAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Produto01ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Produto02ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Produto04SimuladorDaCobrançaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
End Class
