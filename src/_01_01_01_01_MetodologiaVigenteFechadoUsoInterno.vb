' Declares the designer side of a Windows Forms window: its labels, text boxes, radio buttons,
' picture boxes, buttons, menu items and a print dialog as WithEvents fields, plus four
' blank-line-separated groups of private Decimal fields. The constructor hands all control setup
' to InitializeComponent. Dispose releases the components container and then always lets the Form
' base class finish its own cleanup.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports PdfSharp
Imports System.Data.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets any method in this class handle their events through a
    ''' Handles clause, and assigning a new control to the field moves those handlers over
    ''' automatically.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents lbl_TipoUsuario As System.Windows.Forms.Label
    Friend WithEvents cmbx_TipoUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ClasseCorpoHidrico As System.Windows.Forms.Label
    Friend WithEvents cmbx_ClasseCorpoHidrico As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_VolumeAnualCaptado As System.Windows.Forms.Label
    ''' <summary>
    ''' A text box's Text is a String. Filling the Decimal fields below from it takes a parse step,
    ''' which fails on empty or non-numeric text such as "" or "abc".
    ''' </summary>
    Friend WithEvents txt_VolumeAnualCaptacao As System.Windows.Forms.TextBox
    Friend WithEvents lbl_VolumeAnualConsumido As System.Windows.Forms.Label
    Friend WithEvents txt_VolumeAnualConsumo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_VolumeAnualLancado As System.Windows.Forms.Label
    Friend WithEvents txt_VolumeAnualLancado As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RadioButtons that share a parent container are mutually exclusive. If this one and the one
    ''' below sit in the same container, checking one unchecks the other.
    ''' </summary>
    Friend WithEvents rdbtt_CargaAnualDeDBO As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_CargaAnualDeDBO As System.Windows.Forms.Label
    Friend WithEvents txt_CargaAnualDBO As System.Windows.Forms.TextBox
    Friend WithEvents rdbtt_ConcentracaoDeDBO As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_ConcentracaoDeDBO As System.Windows.Forms.Label
    Friend WithEvents txt_ConcentracaoDBO As System.Windows.Forms.TextBox
    Friend WithEvents btt_Calcular As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_ValorCobrado As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCap As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoCaptacao As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCons As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoConsumo As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorLanc As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoLancamento As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorTotal As System.Windows.Forms.Label
    Friend WithEvents lbl_ValorCobradoTotal As System.Windows.Forms.Label
    Friend WithEvents fig_EVTANIX As System.Windows.Forms.PictureBox
    Friend WithEvents fig_DALVEBEX As System.Windows.Forms.PictureBox
    Friend WithEvents fig_DORREFEN As System.Windows.Forms.PictureBox
    Friend WithEvents lvl_DesenvolvidoPor As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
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
    ''' <summary>
    ''' Declared as a ToolStripSeparator rather than a menu item, so it only draws a dividing line
    ''' in its menu and shows no text.
    ''' </summary>
    Friend WithEvents SobreOSiCUAToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ajudaContratosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ajudaSobreSiCUAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A PrintDialog only collects printer choices. Nothing is printed until those settings are
    ''' used by a PrintDocument from System.Drawing.Printing.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Produto04SimuladorDaCobrançaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Decimal keeps base-10 fractions exact. For example, 0.1 + 0.2 gives exactly 0.3 here,
    ''' whereas Double gives 0.30000000000000004. Products and sums of these fields therefore carry
    ''' no binary rounding error.
    ''' </summary>
    Private PrecoPublicoUnitarioDeCaptacao As Decimal
    Private PrecoPublicoUnitarioDeConsumo As Decimal
    Private PrecoPublicoUnitarioDeLancamento As Decimal

    Private CoeficienteDeCaptacao As Decimal
    Private CoeficienteDeCaptacaoPorClasse As Decimal
    Private CoeficienteDeConsumoIrrigacao As Decimal
    Private CoeficienteMultiplicadorT As Decimal
    Private CoeficienteDeConsumo As Decimal
    Private CoeficienteDeLancamento As Decimal

    ''' <summary>
    ''' As Decimal fields they start at 0 until assigned, so any product that uses one before it is
    ''' set comes out 0 rather than failing.
    ''' </summary>
    Private VolumeAnualDeCaptacao As Decimal
    Private VolumeAnualDeConsumo As Decimal
    Private VolumeAnualDeLancamento As Decimal
    Private ConcentracaoDeDBO As Decimal
    Private CargaAnualDeDBO As Decimal

    ''' <summary>
    ''' Decimal holds about 28 to 29 significant digits up to roughly 7.9E+28. Arithmetic that goes
    ''' past that throws OverflowException instead of producing infinity.
    ''' </summary>
    Private ValorCobradoDeCaptacao As Decimal
    Private ValorCobradoDeConsumo As Decimal
    Private ValorCobradoDeLancamento As Decimal
    Private ValorCobradoTotal As Decimal

    ''' <summary>
    ''' Until InitializeComponent returns, the control fields above are Nothing. Any constructor
    ''' code that touches a control has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form cleanup runs even if disposing the container
        ' throws.
        Try
            ' disposing is False when the finalizer calls this method, and other managed objects
            ' must not be touched then. components stays Nothing when no designer component needed
            ' a container, so both checks are needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag lets the Form base class tell an explicit Dispose call apart
            ' from finalization.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
