' Holds the state of a Windows Forms window. Its menu items and separators are WithEvents fields,
' so any method of this partial class can handle their events with a Handles clause. It also keeps
' private Decimal fields for unit prices, coefficients, annual volumes, a DBO concentration and
' load, and charged values. The class is marked DesignerGenerated, and no member here builds, lays
' out or reads any of these fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer disposes every component added to it when it is itself disposed, so components
    ''' placed here share the container's lifetime.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With WithEvents, assigning a new object to this field detaches handlers declared with
    ''' Handles from the old object and attaches them to the new one; assigning Nothing leaves them
    ''' unattached.
    ''' </summary>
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
    ''' <summary>
    ''' Typed as a ToolStripSeparator, so whatever its name suggests, it is a separator and not a
    ''' clickable menu item.
    ''' </summary>
    Friend WithEvents SobreOSiCUAToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ajudaContratosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ajudaSobreSiCUAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto04SimuladorDaCobrançaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Decimal keeps base-ten amounts such as prices exact, where Double would round them. As class
    ''' fields, all of these start at zero until code assigns them.
    ''' </summary>
    Private PrecoPublicoUnitarioDeCaptacao As Decimal
    Private PrecoPublicoUnitarioDeConsumo As Decimal
    Private PrecoPublicoUnitarioDeLancamento As Decimal
    Private CoeficienteDeCaptacao As Decimal
    Private CoeficienteDeCaptacaoPorClasse As Decimal
    Private CoeficienteDeConsumoIrrigacao As Decimal
    Private CoeficienteMultiplicadorT As Decimal
    Private CoeficienteDeConsumo As Decimal
    ''' <summary>
    ''' Each of capture, consumption and discharge has its own unit price, coefficient, annual
    ''' volume and charged value among these fields.
    ''' </summary>
    Private CoeficienteDeLancamento As Decimal
    Private VolumeAnualDeCaptacao As Decimal
    Private VolumeAnualDeConsumo As Decimal
    Private VolumeAnualDeLancamento As Decimal
    Private ConcentracaoDeDBO As Decimal
    Private CargaAnualDeDBO As Decimal
    Private ValorCobradoDeCaptacao As Decimal
    Private ValorCobradoDeConsumo As Decimal
    Private ValorCobradoDeLancamento As Decimal
    ''' <summary>
    ''' Declaration alone does not tie this total to the three charged values above. It holds their
    ''' sum only if code assigns it that way, and otherwise stays zero.
    ''' </summary>
    Private ValorCobradoTotal As Decimal

End Class
