''' <summary>
''' Checks the current-methodology window with custom parameters, where the coefficients and unit
''' prices are entered by hand rather than supplied. Open picks type and class. Discharging builds
''' on it by filling intake 10000, discharge 4000, a DBO load of 800, Klanç 1, the chosen t
''' multiplier and prices 0,01/0,02/0,07, and requires a clean calculation. Charges joins the
''' intake, consumption, discharge and total labels. The tests follow the charges through a
''' recalculation, a zero discharge and missing inputs, and also cover the saved report.
''' </summary>
Public Class MetodologiaVigenteAbertoUsoInternoTests

    Private Shared Function Open(tipo As String, classe As String) As SimuladorDeCobranca1._01_01_02_01_MetodologiaVigenteAbertoUsoInterno
        Dim window = Forms._01_01_02_01_MetodologiaVigenteAbertoUsoInterno
        window.Show()
        window.cmbx_TipoUsuario.SelectedItem = tipo
        window.cmbx_ClasseCorpoHidrico.SelectedItem = classe
        Return window
    End Function

    Private Shared Function Charges(w As SimuladorDeCobranca1._01_01_02_01_MetodologiaVigenteAbertoUsoInterno) As String
        ' The order is intake | consumption | discharge | total.
        Return String.Join(" | ", w.lbl_ValorCobradoCaptacao.Text, w.lbl_ValorCobradoConsumo.Text, w.lbl_ValorCobradoLancamento.Text, w.lbl_ValorCobradoTotal.Text)
    End Function

    Private Shared Function Calculate(w As SimuladorDeCobranca1._01_01_02_01_MetodologiaVigenteAbertoUsoInterno) As List(Of String)
        Return Ui.Messages(Sub() w.btt_Calcular.PerformClick())
    End Function

    ''' <summary>A discharging type: captação 10000, lançamento 4000, Carga 800, Klanç 1, PPUs 0,01 / 0,02 / 0,07.</summary>
    Private Shared Function Discharging(tipo As String, classe As String, kt As String) As SimuladorDeCobranca1._01_01_02_01_MetodologiaVigenteAbertoUsoInterno
        Dim w = Open(tipo, classe)
        Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
        Ui.Type(w.txt_VolumeAnualLancado, "4000")
        Calculate(w)
        ' The load entry is chosen, so the concentration is derived from it: 800 / 4000 = 0,20.
        w.rdbtt_CargaAnualDeDBO.Checked = True
        Ui.Type(w.txt_CargaAnualDBO, "800")
        Ui.Type(w.txt_CoeficienteDeLancamento, "1")
        Ui.Type(w.txt_CoeficienteMultiplicadorT, kt)
        Ui.Type(w.txt_PrecoPublicoUnitarioCaptacao, "0,01")
        Ui.Type(w.txt_PrecoPublicoUnitarioConsumo, "0,02")
        Ui.Type(w.txt_PrecoPublicoUnitarioLancamento, "0,07")
        ' The helper returns only after a calculation with no prompt, so every test starts from
        ' complete charges.
        Assert.Empty(Calculate(w))
        Return w
    End Function

    <Fact>
    Public Sub IrrigacaoChargesWithTheTypedCoefficientsAndPrices()
        Ui.Run(Sub()
                   Dim w = Open("Irrigação", "Classe II")
                   Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
                   Ui.Type(w.txt_CoeficienteDeConsumoIrrigacao, "0,8")
                   Ui.Type(w.txt_CoeficienteMultiplicadorT, "0,025")
                   Ui.Type(w.txt_PrecoPublicoUnitarioCaptacao, "0,01")
                   Ui.Type(w.txt_PrecoPublicoUnitarioConsumo, "0,02")
                   Assert.Empty(Calculate(w))
                   ' 2,50 = 10000 × 0,01 × 0,025 and 4,00 = 10000 × 0,8 × 0,02 × 0,025. Classe II
                   ' multiplies by 1.
                   Assert.Equal("R$ 2,50 | R$ 4,00 | Sem Lançamento | R$ 6,50", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub DischargeIsChargedByTheLoadAndZeroDischargeRecalculates()
        Ui.Run(Sub()
                   Dim w = Discharging("Indústria", "Classe I", "1")
                   ' 110 = 10000 × 0,01 × 1,1 (Classe I) × 1. Consumption is 120 = (10000 − 4000)
                   ' × 0,02. Discharge is 56 = 800 × 0,07 × 1.
                   Assert.Equal("R$ 110,00 | R$ 120,00 | R$ 56,00 | R$ 286,00", Charges(w))
                   Assert.Equal("0,20", w.txt_ConcentracaoDBO.Text)

                   w.txt_VolumeAnualLancado.Text = "0"
                   Assert.Empty(Calculate(w))
                   Assert.Equal("10.000,00", w.txt_VolumeAnualConsumo.Text)
                   Assert.Equal("", w.txt_CargaAnualDBO.Text & w.txt_ConcentracaoDBO.Text)
                   ' With no discharge, all 10000 counts as consumption (10000 × 0,02 = 200,00).
                   ' The load and concentration boxes are emptied and the discharge charge is
                   ' zero.
                   Assert.Equal("R$ 110,00 | R$ 200,00 | R$ 0,00 | R$ 310,00", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub ASecondClickWithNothingChangedGivesTheSameCharges()
        Ui.Run(Sub()
                   Dim w = Discharging("Aquicultura", "Classe II", "0,025")
                   ' A t of 0,025 scales intake and consumption (2,50 and 6000 × 0,02 × 0,025 =
                   ' 3,00) but not the discharge, which stays 800 × 0,07 = 56,00.
                   Assert.Equal("R$ 2,50 | R$ 3,00 | R$ 56,00 | R$ 61,50", Charges(w))
                   Assert.Empty(Calculate(w))
                   ' The same figures on a second click show that nothing accumulates between
                   ' calculations.
                   Assert.Equal("R$ 2,50 | R$ 3,00 | R$ 56,00 | R$ 61,50", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingInputsPromptInOrderAndClearTheOldCharges()
        Ui.Run(Sub()
                   Dim w = Open("Indústria", "Classe I")
                   Assert.Equal({"Insira o Volume Anual de Captação!"}, Calculate(w))
                   Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
                   Assert.Equal({"Insira o Volume Anual de Lançamento!"}, Calculate(w))
                   Ui.Type(w.txt_VolumeAnualLancado, "10000")
                   ' Equal volumes are refused as well as a larger discharge.
                   Assert.Equal({"O Volume Anual de Lançamento não pode ser maior ou igual que o Volume Anual de Captação!"}, Calculate(w))
                   w.txt_VolumeAnualLancado.Text = "4000"
                   Assert.Equal({"Escolha uma opção de entrada: Carga Anual de DBO ou Concentração de DBO!"}, Calculate(w))
                   w.rdbtt_CargaAnualDeDBO.Checked = True
                   Ui.Type(w.txt_CoeficienteMultiplicadorT, "1")
                   Ui.Type(w.txt_PrecoPublicoUnitarioCaptacao, "0,01")
                   Ui.Type(w.txt_PrecoPublicoUnitarioConsumo, "0,02")
                   Ui.Type(w.txt_PrecoPublicoUnitarioLancamento, "0,07")
                   Assert.Equal({"Insira a Carga Anual de DBO!"}, Calculate(w))
                   ' After the load prompt all four labels read zero. Entering Klanç at 494
                   ' doesn't change either the prompt or the zeros.
                   Assert.Equal("R$ 0,00 | R$ 0,00 | R$ 0,00 | R$ 0,00", Charges(w))
                   Ui.Type(w.txt_CoeficienteDeLancamento, "1")
                   Assert.Equal({"Insira a Carga Anual de DBO!"}, Calculate(w))
                   Assert.Equal("R$ 0,00 | R$ 0,00 | R$ 0,00 | R$ 0,00", Charges(w))
                   w.Close()

                   w = Discharging("Indústria", "Classe I", "1")
                   w.txt_VolumeAnualLancado.Text = "0"
                   w.txt_CoeficienteMultiplicadorT.Text = ""
                   Assert.Equal({"Insira o Coeficiente Multiplicador t!"}, Calculate(w))
                   w.txt_CoeficienteMultiplicadorT.Text = "1"
                   w.txt_PrecoPublicoUnitarioCaptacao.Text = ""
                   Assert.Equal({"Insira o Preço Público Unitário de Captação!"}, Calculate(w))
                   ' With zero discharge the discharge label shows "Sem lançamento" even while the
                   ' other labels are cleared.
                   Assert.Equal("R$ 0,00 | R$ 0,00 | Sem lançamento | R$ 0,00", Charges(w))
                   w.txt_PrecoPublicoUnitarioCaptacao.Text = "0,01"
                   Calculate(w)
                   w.txt_PrecoPublicoUnitarioConsumo.Text = ""
                   Assert.Equal({"Insira o Preço Público Unitário de Consumo!"}, Calculate(w))
                   ' After a complete calculation, emptying the consumption price leaves the
                   ' 110,00 intake charge on screen but zeroes consumption and total.
                   Assert.Equal("R$ 110,00 | R$ 0,00 | Sem lançamento | R$ 0,00", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvarWritesTheReportAndTheTitleBarCloseBringsBackTheStartMenu()
        Ui.Run(Sub()
                   Dim w = Discharging("Indústria", "Classe I", "1")
                   Dim proposed As String = Nothing
                   Dim text = Ui.SaveReport(Sub() w.arquivoGerarRelatorioSalvarToolStripMenuItem.PerformClick(), proposed)
                   ' The file name starts with the type and a fixed custom-parameter suffix. The
                   ' text contains one form feed and the 286,00 total.
                   Assert.StartsWith("Indústria_Uso.Interno_Metodologia.Vigente(Parâmetros.Personalizados)_", proposed)
                   Assert.Equal(1, text.Count(Function(c) c = vbFormFeed))
                   Assert.Contains("R$ 286,00", text)

                   Dim menu = Forms._01_00_00_00_MenuInicial
                   ' The menu is hidden first, so its becoming visible shows that closing this
                   ' window restores it.
                   menu.Hide()
                   w.Close()
                   Assert.True(menu.Visible)
               End Sub)
    End Sub
End Class
