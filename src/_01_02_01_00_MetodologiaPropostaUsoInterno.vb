' Designer-generated half of a Windows Forms form that declares the form's controls and a block of
' public Decimal and String fields. The controls are text boxes with their labels, combo boxes,
' yes/no radio button pairs, panels, picture boxes, buttons and a menu strip with nested items,
' and the fields are grouped by the section comments below. The shown code holds no logic, so the
' fields only carry state for whatever code reads and writes them. The DesignerGenerated attribute
' marks the class for the Windows Forms designer, which rewrites these control declarations when
' the form is edited. Being Partial, the class merges with every other part declared under the
' same name into one type.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class _01_02_01_00_MetodologiaPropostaUsoInterno
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets a method in the class attach to a control's events through a Handles
    ''' clause, and assigning a new control to the field moves those handlers to it. Friend scope
    ''' also exposes each control to any code in the same assembly.
    ''' </summary>
    Friend WithEvents volumeAnualDeDiluicaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeLancamentoOutorgadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeDiluicaoLabel As System.Windows.Forms.Label
    Friend WithEvents volumeAnualDeLancamentoOutorgadoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Converting a text box's text into one of the Decimal fields below with CDec or Decimal.Parse
    ''' follows the current culture's decimal separator, so the same typed text can parse to
    ''' different values, or fail, between cultures.
    ''' </summary>
    Friend WithEvents volumeAnualDeCaptacaoMedidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeCaptacaoOutorgadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeCaptacaoMedidoLabel As System.Windows.Forms.Label
    Friend WithEvents volumeAnualDeCaptacaoOutorgadoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox has SelectedItem Nothing and SelectedIndex -1 until an item is chosen or set, so
    ''' any code reading this or the other combo boxes must handle the no-selection case.
    ''' </summary>
    Friend WithEvents anoBaseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents anoBaseLabel As System.Windows.Forms.Label
    Friend WithEvents resultadoDoValorCobradoTotalLabel As System.Windows.Forms.Label
    Friend WithEvents valorCobradoTotalLabel As System.Windows.Forms.Label
    Friend WithEvents resultadoDoValorCobradoDeLacamentoLabel As System.Windows.Forms.Label
    Friend WithEvents valorCobradoDeLancamentoLabel As System.Windows.Forms.Label
    Friend WithEvents resultadoDoValorCobradoDeCaptacaoLabel As System.Windows.Forms.Label
    Friend WithEvents valorCobradoDeCaptacaoLabel As System.Windows.Forms.Label
    Friend WithEvents classeDoCorpoHidricoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents classeDoCorpoHidricoLabel As System.Windows.Forms.Label
    Friend WithEvents tipoDoUsuarioComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents tipoDoUsuarioLabel As System.Windows.Forms.Label
    Friend WithEvents lvl_DesenvolvidoPor As System.Windows.Forms.Label
    Friend WithEvents welteRenPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DORREFENPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VeldaNorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents valorCobradoLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tituloLabel As System.Windows.Forms.Label
    Friend WithEvents calcularButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents volumeAnualIndiponivelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualIndisponivelLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel's Visible and Enabled settings pass to every control it contains, so the controls
    ''' placed inside this and the other panels can be shown, hidden or disabled as a group.
    ''' </summary>
    Friend WithEvents industriaPanel As System.Windows.Forms.Panel
    Friend WithEvents indiceDeAguaDeReusoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents indiceDeAguaDeReusoLabel As System.Windows.Forms.Label
    Friend WithEvents indiceDeReutilizacaoDeAguaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents indiceDeReutulizacaoDeAguaLabel As System.Windows.Forms.Label
    Friend WithEvents saneamentoPanel As System.Windows.Forms.Panel
    Friend WithEvents consumoPerCapitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents indiceDePerdasNaDistribuicaoLabel As System.Windows.Forms.Label
    Friend WithEvents consumoPerCapitaLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents indiceDePerdasNaDistribuicaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents indiceDePerdasNoFaturamentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents indiceDePerdasNoFaturamentoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons exclude one another only among siblings in the same parent container, so this
    ''' pair must share a container, apart from the other pairs, to give one yes/no answer.
    ''' </summary>
    Friend WithEvents naoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents simRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents irrigacaoPanel As System.Windows.Forms.Panel
    Friend WithEvents metodoDeIrrigacaoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents metodoDeIrrigacaoLabel As System.Windows.Forms.Label
    Friend WithEvents tipoDeCultivoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents tipoDeCultivoLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents usoRuralPanel As System.Windows.Forms.Panel
    Friend WithEvents reservatorioPrivadoLabel As System.Windows.Forms.Label
    Friend WithEvents simRuralRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents naoRuralRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents gerarRelatorioButton As System.Windows.Forms.Button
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
    Friend WithEvents Produto02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a third yes/no pair after the two above, and it follows the same container rule to
    ''' stay independent of them.
    ''' </summary>
    Friend WithEvents naoManejoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents simManejoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents resultadoValorCobradoDeConsumoLabel As System.Windows.Forms.Label
    Friend WithEvents valorCobradoDeConsumoLabel As System.Windows.Forms.Label
    Friend WithEvents volumeAnualDeConsumoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeConsumoLabel As System.Windows.Forms.Label
    Friend WithEvents Produto01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto03ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Produto04SimuladorDaCobrançaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    '00 - Declaração de variáveis globais

    '01 - Preço público unitário e volume anual
    Public precoPublicoUnitarioDeCaptacao As Decimal
    ''' <summary>
    ''' Public Decimal fields start at 0 and any class can overwrite them without checks. Decimal
    ''' arithmetic throws OverflowException instead of wrapping, so a product of a very large price
    ''' and volume fails at run time rather than producing a wrong amount.
    ''' </summary>
    Public precoPublicoUnitarioDeConsumo As Decimal
    Public precoPublicoUnitarioDeLancamento As Decimal
    Public volumeAnualDeCaptacaoOutorgado As Decimal
    Public volumeAnualDeCaptacaoMedido As Decimal
    Public volumeAnualDeConsumo As Decimal
    Public volumeAnualDeLancamento As Decimal
    Public volumeAnualDeDiluicao As Decimal
    Public volumeAnualIndisponivel As Decimal

    '02 - Coeficientes
    'coeficientes de Captação
    Public coeficienteDeCaptacao As Decimal
    ''' <summary>
    ''' A coefficient left unassigned stays 0, so any charge computed as a product that includes it
    ''' comes out 0. For example, 1000 × 0.01 × 0 = 0.
    ''' </summary>
    Public coeficienteDeClasseDoCorpoHidrico As Decimal

    ''' <summary>
    ''' Decimal keeps base-10 digits exactly, so a coefficient such as 0.1 added to 0.2 gives
    ''' exactly 0.3, where Double would not.
    ''' </summary>
    Public coeficienteDeEficienciaDoUsoDaAgua As Decimal

    Public indiceDeReutilizacaoDeAgua As Decimal
    Public indiceDeAguaDeReuso As Decimal

    'coeficientes de consumo
    Public coeficienteDeConsumoPerCapita As Decimal
    Public coeficienteDeGestaoOperacional As Decimal
    Public coeficienteDeGestaoDoSistema As Decimal

    Public consumoPerCapita As Decimal
    Public consumoPerCapitaDeReferencia As Decimal
    Public indiceDePerdasNaDistribuicao As Decimal
    Public indiceDePerdasNoFaturamento As Decimal

    'coeficientes de concumo de irrigação
    Public coeficienteSistemaDeIrrigacao As Decimal

    Public coeficienteDeManejo As Decimal
    Public coeficienteDeManejoDoSolo As Decimal
    Public coeficienteDeManejoDaIrrigacao As Decimal

    'coeficientes usados em mais de uma finalidade
    Public razaoVolumeMedidoXVolumeOutorgado As Decimal
    ''' <summary>
    ''' These fields live as long as the form instance, so a value set during one calculation stays
    ''' in place for the next one unless code overwrites it.
    ''' </summary>
    Public coeficienteDeOutorga As Decimal
    Public coeficienteDeMedicao As Decimal
    Public coeficienteDeDisponibilizacao As Decimal
    Public coeficienteDeLancamento As Decimal
    Public coeficienteDeConsumo As Decimal
    Public coeficienteDeConsumoDeIrrigacao As Decimal

    Public coeficienteRural As Decimal
    Public coeficienteDeUsoRural As Decimal
    Public coeficienteDeInfraestrutura As Decimal

    Public coeficienteDePorteDaPropriedade As Decimal

    'parâmetros comuns a todos os setores (alguns retirados da planilha 'Parâmetros_Setores')
    Public captacaoEmReservatorioPrivadoSimOuNao As String
    ''' <summary>
    ''' These SimOuNao fields are plain Strings that start as Nothing, so a member call on one
    ''' before it is assigned raises NullReferenceException. VB's = comparison is case-sensitive
    ''' under the default Option Compare Binary.
    ''' </summary>
    Public indicesNoSNISSimOuNao As String
    Public manejoIrrigacaoSimOuNao As String
    Public modulosFiscais As Decimal
    Public areaPropriedade As Decimal
    Public porteDaPropriedade As Decimal

    'valores cobrados
    Public valorCobradoDeCaptacao As Decimal
    ''' <summary>
    ''' valorCobradoTotal is a separate field, not a property computed from the three values around
    ''' it. It holds whatever was last assigned to it and can disagree with them until it is
    ''' reassigned.
    ''' </summary>
    Public valorCobradoDeConsumo As Decimal
    Public valorCobradoDeLancamento As Decimal
    Public valorCobradoTotal As Decimal

End Class
