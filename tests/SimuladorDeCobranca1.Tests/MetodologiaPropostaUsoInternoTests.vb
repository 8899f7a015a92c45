''' <summary>
''' Exercises the proposed-methodology window for internal use, one user type per test, and checks
''' both the on-screen figures and the saved report. Open selects type, class and base year before
''' filling the volumes; the optional discharge and dilution volumes are left out for types without
''' discharge. Calculate clicks the button and Charges joins two derived volume boxes with the four
''' charge labels. Report clicks the report button, checks the proposed file name and page marker,
''' and returns the text so tests can look for the total. Several tests reuse a window after a
''' calculation to show that earlier choices don't leak into the next one.
''' </summary>
Public Class MetodologiaPropostaUsoInternoTests

    ''' <summary>Opens the window as the program shows it and fills the volumes of one type.</summary>
    Private Shared Function Open(tipo As String, classe As String, outorgado As String, medido As String, Optional lancamento As String = Nothing, Optional diluicao As String = Nothing, Optional ano As String = "2017") As SimuladorDeCobranca1._01_02_01_00_MetodologiaPropostaUsoInterno
        Dim w = Forms._01_02_01_00_MetodologiaPropostaUsoInterno
        w.Show()
        w.tipoDoUsuarioComboBox.SelectedItem = tipo
        w.classeDoCorpoHidricoComboBox.SelectedItem = classe
        ' Base year 2017 is the default. The SNIS test's per-capita and loss figures are given for
        ' that year.
        w.anoBaseComboBox.SelectedItem = ano
        Ui.Type(w.volumeAnualDeCaptacaoOutorgadoTextBox, outorgado)
        Ui.Type(w.volumeAnualDeCaptacaoMedidoTextBox, medido)
        ' Irrigação passes no discharge volume, and its test asserts that the discharge box is
        ' disabled.
        If lancamento IsNot Nothing Then Ui.Type(w.volumeAnualDeLancamentoOutorgadoTextBox, lancamento)
        If diluicao IsNot Nothing Then Ui.Type(w.volumeAnualDeDiluicaoTextBox, diluicao)
        Return w
    End Function

    Private Shared Function Calculate(w As SimuladorDeCobranca1._01_02_01_00_MetodologiaPropostaUsoInterno) As List(Of String)
        Return Ui.Messages(Sub() w.calcularButton.PerformClick())
    End Function

    Private Shared Function Charges(w As SimuladorDeCobranca1._01_02_01_00_MetodologiaPropostaUsoInterno) As String
        ' Six fields in this order: unavailable volume, consumption volume, then the intake,
        ' consumption, discharge and total labels. In the Indústria case the unavailable volume is
        ' discharge plus dilution (10000 + 5000 = 15000), and consumption is the billed intake
        ' minus the discharge (50000 − 10000 = 40000).
        Return String.Join(" | ", w.volumeAnualIndiponivelTextBox.Text, w.volumeAnualDeConsumoTextBox.Text, w.resultadoDoValorCobradoDeCaptacaoLabel.Text, w.resultadoValorCobradoDeConsumoLabel.Text, w.resultadoDoValorCobradoDeLacamentoLabel.Text, w.resultadoDoValorCobradoTotalLabel.Text)
    End Function

    ''' <summary>Writes the report of the window's type and returns its text.</summary>
    Private Shared Function Report(w As SimuladorDeCobranca1._01_02_01_00_MetodologiaPropostaUsoInterno) As String
        Dim proposed As String = Nothing
        Dim text = Ui.SaveReport(Sub() w.gerarRelatorioButton.PerformClick(), proposed)
        ' The proposed file name starts with the type text followed by a fixed methodology suffix.
        ' The report must contain exactly one form-feed character.
        Assert.StartsWith(w.tipoDoUsuarioComboBox.Text & "_Uso.Interno_Metodologia.Proposta_", proposed)
        Assert.Equal(1, text.Count(Function(c) c = vbFormFeed))
        Return text
    End Function

    <Fact>
    Public Sub IndustriaChargesWithItsClassAndReuseIndices()
        Ui.Run(Sub()
                   ' Ratio 0,5: (0,2·100000 + 0,8·50000 + 1·(70000 − 50000)) · 0,01 · 1,1 = 880.
                   Dim w = Open("Indústria", "Classe I", "100000", "50000", "10000", "5000")
                   w.indiceDeReutilizacaoDeAguaComboBox.SelectedItem = "21 - 40%"
                   w.indiceDeAguaDeReusoComboBox.SelectedItem = "0 - 20%"
                   Assert.Empty(Calculate(w))
                   ' Consumption is 40000 × 0,02 × 1,1 = 880,00. Discharge is the unavailable
                   ' volume times 0,0005: 15000 → 7,50. The total is 880 + 880 + 7,50.
                   Assert.Equal("15.000,00 | 40.000,00 | R$ 880,00 | R$ 880,00 | R$ 7,50 | R$ 1.767,50", Charges(w))
                   Dim text = Report(w)
                   Assert.Contains("R$ 1.767,50", text)
                   Assert.Contains("0 - 20%", text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaneamentoWithSnisTakesPerCapitaAndLossesOfTheYear()
        Ui.Run(Sub()
                   ' 2017: per capita 100 → 1; distribution losses 25 → 0,9; billing → 1. Ratio 0,8.
                   Dim w = Open("Saneamento", "Classe II", "100000", "80000", "20000", "10000")
                   w.simRadioButton.Checked = True
                   Ui.Type(w.consumoPerCapitaTextBox, "100")
                   Ui.Type(w.indiceDePerdasNaDistribuicaoTextBox, "25")
                   Ui.Type(w.indiceDePerdasNoFaturamentoTextBox, "30")
                   Assert.Empty(Calculate(w))
                   ' Intake: (0,2·100000 + 0,8·80000) · 0,01 · 0,9 = 756,00. Consumption: (80000 −
                   ' 20000) · 0,02 · 0,9 = 1080,00. Discharge: 30000 × 0,0005 = 15,00.
                   Assert.Equal("30.000,00 | 60.000,00 | R$ 756,00 | R$ 1.080,00 | R$ 15,00 | R$ 1.851,00", Charges(w))
                   Assert.Contains("R$ 1.851,00", Report(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaneamentoWithoutSnisBillsTheGrantedVolumeWhenNothingIsMeasured()
        Ui.Run(Sub()
                   Dim w = Open("Saneamento", "Classe II", "100000", "0", "20000", "0")
                   w.naoRadioButton.Checked = True
                   Assert.Empty(Calculate(w))
                   ' Nothing is measured, so the 100000 granted volume is billed: consumption is
                   ' 100000 − 20000 = 80000. The same 1,2 multiplies both charges (1000 → 1200,00,
                   ' 1600 → 1920,00). Discharge is 20000 × 0,0005 = 10,00.
                   Assert.Equal("20.000,00 | 80.000,00 | R$ 1.200,00 | R$ 1.920,00 | R$ 10,00 | R$ 3.130,00", Charges(w))
                   Assert.Contains("Não", Report(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub IrrigacaoConsumesEightTenthsAndHasNoDischarge()
        Ui.Run(Sub()
                   ' Ratio 1,2 bills the measured volume; Kcap = 0,9 · (1 · 0,7) · (1 · 1) = 0,63.
                   Dim w = Open("Irrigação", "Classe III", "100000", "120000")
                   Assert.False(w.volumeAnualDeLancamentoOutorgadoTextBox.Enabled)
                   w.metodoDeIrrigacaoComboBox.SelectedItem = "Gotejamento"
                   w.tipoDeCultivoComboBox.SelectedItem = "Permanente"
                   w.simManejoRadioButton.Checked = True
                   w.naoRuralRadioButton.Checked = True
                   Assert.Empty(Calculate(w))
                   ' The first field is cut off, so nothing is asserted about the
                   ' unavailable-volume box for a type with no discharge. Consumption is 0,8 ×
                   ' 120000 = 96000, charged at 96000 × 0,02 × 0,63 = 1209,60.
                   Assert.Equal("96.000,00 | R$ 756,00 | R$ 1.209,60 | Sem Lançamento | R$ 1.965,60", Charges(w).Substring(Charges(w).IndexOf("|") + 2))
                   Assert.Contains("R$ 1.965,60", Report(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub AquiculturaFromAPrivateReservoirScalesByInfrastructure()
        Ui.Run(Sub()
                   ' Kcap = 0,8 · 1 · (1 · 0,7) = 0,56; nothing measured bills the granted volume.
                   Dim w = Open("Aquicultura", "Classe IV", "100000", "0", "30000", "0")
                   w.simRuralRadioButton.Checked = True
                   Assert.Empty(Calculate(w))
                   ' Intake: 100000 × 0,01 × 0,56 = 560,00. Consumption: 70000 × 0,02 × 0,56 =
                   ' 784,00. Discharge: 30000 × 0,0005 = 15,00.
                   Assert.Equal("30.000,00 | 70.000,00 | R$ 560,00 | R$ 784,00 | R$ 15,00 | R$ 1.359,00", Charges(w))
                   Assert.Contains("R$ 1.359,00", Report(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub MineracaoChargesAfterAnotherTypeWithoutItsCoefficients()
        Ui.Run(Sub()
                   ' An Aquicultura calculation runs first so that its coefficients are set before
                   ' Mineração, which uses none of them, is calculated.
                   Dim w = Open("Aquicultura", "Classe IV", "100000", "0", "30000", "0")
                   w.simRuralRadioButton.Checked = True
                   Calculate(w)
                   w.Close()
                   w = Open("Mineração", "Selecione", "100000", "50000", "10000", "10000")
                   Assert.Empty(Calculate(w))
                   ' With class "Selecione" there is no prompt, but the total stays R$ 0,00.
                   Assert.Equal("R$ 0,00", w.resultadoDoValorCobradoTotalLabel.Text)
                   w.classeDoCorpoHidricoComboBox.SelectedItem = "Especial"
                   ' Changing the class hides the report button until the next calculation.
                   Assert.False(w.gerarRelatorioButton.Visible)
                   Assert.Empty(Calculate(w))
                   ' With Especial at 1: intake (20000 + 40000 + 20000) · 0,01 = 800,00;
                   ' consumption 40000 × 0,02 = 800,00; discharge 20000 × 0,0005 = 10,00.
                   Assert.Equal("20.000,00 | 40.000,00 | R$ 800,00 | R$ 800,00 | R$ 10,00 | R$ 1.610,00", Charges(w))
                   Assert.Contains("R$ 1.610,00", Report(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub DischargeAboveTheGrantedVolumeIsRefusedByItsNumberNotItsText()
        Ui.Run(Sub()
                   ' Compared as text, "1500" sorts before "9", so this pair is refused only if
                   ' the volumes are compared as numbers.
                   Dim w = Open("Mineração", "Classe I", "9", "0", "1500", "0")
                   Assert.Equal({"O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Outorgado!"}, Calculate(w))
                   ' The refusal happens before consumption is worked out, so that box stays empty
                   ' and the total stays zero.
                   Assert.Equal("", w.volumeAnualDeConsumoTextBox.Text)
                   Assert.Equal("R$ 0,00", w.resultadoDoValorCobradoTotalLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMissingInputGetsItsMessageAndCancelWritesNothing()
        Ui.Run(Sub()
                   Dim w = Open("Aquicultura", "Classe I", "", "")
                   ' Each click yields one prompt, in the order granted, zero granted, measured,
                   ' discharge, dilution, then the reservoir answer.
                   Assert.Equal({"Insira o Volume Anual de Captação Outorgado!"}, Calculate(w))
                   w.volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0"
                   Assert.Equal({"O Volume Anual de Captação Outorgado não pode ser igual a 0!"}, Calculate(w))
                   w.volumeAnualDeCaptacaoOutorgadoTextBox.Text = "100000"
                   Assert.Equal({"Insira o Volume Anual de Captação Medido!"}, Calculate(w))
                   w.volumeAnualDeCaptacaoMedidoTextBox.Text = "0"
                   Assert.Equal({"Insira o Volume Anual de Lançamento!"}, Calculate(w))
                   w.volumeAnualDeLancamentoOutorgadoTextBox.Text = "30000"
                   Assert.Equal({"Insira o Volume Anual de Diluição!"}, Calculate(w))
                   w.volumeAnualDeDiluicaoTextBox.Text = "0"
                   Assert.Equal({"Responda se a captação é feita em reservatório privado, marcando 'SIM! ou 'NÃO'!"}, Calculate(w))
                   ' With every volume filled but the reservoir question unanswered, the total
                   ' still reads zero.
                   Assert.Equal("R$ 0,00", w.resultadoDoValorCobradoTotalLabel.Text)
                   w.naoRuralRadioButton.Checked = True
                   Calculate(w)
                   Dim before = IO.Directory.GetFiles(".").Length
                   Ui.SaveAs(Nothing, Sub() w.arquivoGerarRelatorioSalvarToolStripMenuItem.PerformClick())
                   ' The file count in the working directory is the same before and after, so the
                   ' cancelled save wrote nothing.
                   Assert.Equal(before, IO.Directory.GetFiles(".").Length)

                   ' Going back to "Selecione" disables calculation, hides the report button and
                   ' zeroes the total.
                   w.tipoDoUsuarioComboBox.SelectedItem = "Selecione"
                   Assert.False(w.calcularButton.Enabled)
                   Assert.False(w.gerarRelatorioButton.Visible)
                   Assert.Equal("R$ 0,00", w.resultadoDoValorCobradoTotalLabel.Text)
                   Dim menu = Forms._01_00_00_00_MenuInicial
                   ' The menu is hidden first, so its becoming visible shows that closing this
                   ' window restores it.
                   menu.Hide()
                   w.Close()
                   Assert.True(menu.Visible)
               End Sub)
    End Sub
End Class
