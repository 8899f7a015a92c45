<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _01_03_01__00_BaciaDoParanaiba
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents lvl_DesenvolvidoPor As System.Windows.Forms.Label
    Friend WithEvents fig_EVTANIX As System.Windows.Forms.PictureBox
    Friend WithEvents fig_DORREFEN As System.Windows.Forms.PictureBox
    Friend WithEvents fig_DALVEBEX As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_ValorCobrado As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents btt_Calcular As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbx_ClasseCorpoHidrico As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ClasseCorpoHidrico As System.Windows.Forms.Label
    Friend WithEvents cmbx_TipoUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_TipoUsuario As System.Windows.Forms.Label
    Friend WithEvents simRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents naoRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents reservatorioPanel As System.Windows.Forms.Panel
    Friend WithEvents reservatorioPrivadoLabel As System.Windows.Forms.Label
    Friend WithEvents indiceDePerdasPanel As System.Windows.Forms.Panel
    Friend WithEvents indiceDePerdasNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents indiceDePerdasLabel As System.Windows.Forms.Label
    Friend WithEvents intervaloIndiceDePerdasComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents intervaloIndiceDePerdasLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoTotal As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorTotal As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoLancamento As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorLanc As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoCaptacao As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCap As System.Windows.Forms.Label
    Friend WithEvents anoBaseDeProgressaoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents industriaEMineracaoPanel As System.Windows.Forms.Panel
    Friend WithEvents indiceDeAguaDeReusoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents indiceDeReutilizacaoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents indiceDeReutulizacaoLabel As System.Windows.Forms.Label
    Friend WithEvents cargaAnualDeDBOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cargaAnualDeDBOLabel As System.Windows.Forms.Label
    Friend WithEvents volumeAnualDeCaptacaoMedidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeCaptacaoOutorgadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents volumeAnualDeCaptacaoMedidoLabel As System.Windows.Forms.Label
    Friend WithEvents volumeAnualDeCaptacaoOutorgadoLabel As System.Windows.Forms.Label
    Friend WithEvents indiceDePerdasNaDistribuicao2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents eficienciaDeRemocaoCODBOLabel As System.Windows.Forms.Label
    Friend WithEvents eficienciaDeRemocaoCODBOComboBox As System.Windows.Forms.ComboBox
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

    Private coeficienteDeCaptacao As Decimal
    Private CoeficienteClasseDeCaptacao As Decimal
    Private coeficienteMultiplicadorT As Decimal
    Private coeficienteAgropecuario As Decimal
    Private coeficienteSaneamento As Decimal
    Private coeficienteIndustrial As Decimal
    Private precoPublicoUnitarioDeCaptacao As Decimal
    Private precoPublicoUnitarioDeLancamento As Decimal
    Private volumeAnualDeCaptacaoOutorgado As Decimal
    Private volumeAnualDeCaptacaoMedido As Decimal
    Private volumeAnualDeLancamento As Decimal
    Private cargaAnualDeDBO As Decimal
    Private concentracaoDeDBO As Decimal
    Private razaoEntreVolumeOutorgadoXVolumeMedido As Decimal
    Private coeficienteDeOutorga As Decimal
    Private coeficienteDeMedicao As Decimal
    Private coeficienteDeDisponibilizacao As Decimal
    Private coeficienteDeLancamento As Decimal
    Private indiceDeReutilizacao As Decimal
    Private indiceDeReusoDaAgua As Decimal
    Private valorDeCobrancaDeCaptacao As Decimal
    Private valorDeCobrancaDeLancamento As Decimal
    Private valorDeCobrancaTotal As Decimal
End Class
