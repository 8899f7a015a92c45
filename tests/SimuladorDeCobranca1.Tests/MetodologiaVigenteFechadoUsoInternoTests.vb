Imports System.IO

Public Class MetodologiaVigenteFechadoUsoInternoTests

    Private Shared Function Open(tipo As String, classe As String) As SimuladorDeCobranca1._01_01_01_01_MetodologiaVigenteFechadoUsoInterno
        Dim window = Forms._01_01_01_01_MetodologiaVigenteFechadoUsoInterno
        window.Show()
        window.cmbx_TipoUsuario.SelectedItem = tipo
        window.cmbx_ClasseCorpoHidrico.SelectedItem = classe
        Return window
    End Function

    Private Shared Function Charges(w As SimuladorDeCobranca1._01_01_01_01_MetodologiaVigenteFechadoUsoInterno) As String
        ' The order is intake | consumption | discharge | total.
        Return String.Join(" | ", w.lbl_ValorCobradoCaptacao.Text, w.lbl_ValorCobradoConsumo.Text, w.lbl_ValorCobradoLancamento.Text, w.lbl_ValorCobradoTotal.Text)
    End Function

    ''' <summary>Indústria, Classe III, captação 10000, lançamento 6000, with the DBO entry chosen.</summary>
    Private Shared Function Industria(dboOption As RadioButton) As SimuladorDeCobranca1._01_01_01_01_MetodologiaVigenteFechadoUsoInterno
        Dim w = Open("Indústria", "Classe III")
        Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
        Ui.Type(w.txt_VolumeAnualLancado, "6000")
        ' Until a DBO entry is chosen, a click is expected to give only the entry prompt. Passing
        ' Nothing leaves the choice to the test.
        Assert.Equal({"Escolha uma opção de entrada: Carga Anual de DBO ou Concentração de DBO!"}, Ui.Messages(Sub() w.btt_Calcular.PerformClick()))
        If dboOption IsNot Nothing Then dboOption.Checked = True
        Return w
    End Function

    <Fact>
    Public Sub IrrigacaoChargesIntakeAndEightTenthsAsConsumption()
        Ui.Run(Sub()
                   Dim w = Open("Irrigação", "Classe I")
                   ' For Irrigação the discharge box is disabled.
                   Assert.False(w.txt_VolumeAnualLancado.Enabled)
                   Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
                   Assert.Empty(Ui.Messages(Sub() w.btt_Calcular.PerformClick()))
                   Assert.Equal("8.000,00", w.txt_VolumeAnualConsumo.Text)
                   ' None of the prices or multipliers are entered, so the window supplies them.
                   ' Consumption is 0,8 × 10000 = 8000, and the charges work out as 10000 × 0,01 ×
                   ' 0,025 × 1,1 = 2,75 and 8000 × 0,02 × 0,025 = 4,00.
                   Assert.Equal("R$ 2,75 | R$ 4,00 | Sem lançamento | R$ 6,75", Charges(w))
                   Assert.True(w.gerarRelatorioButton.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DischargeIsChargedByTheTypedAnnualLoad()
        Ui.Run(Sub()
                   Dim w = Industria(Nothing)
                   w.rdbtt_CargaAnualDeDBO.Checked = True
                   Ui.Type(w.txt_CargaAnualDBO, "500")
                   Assert.Empty(Ui.Messages(Sub() w.btt_Calcular.PerformClick()))
                   Assert.Equal("4.000,00", w.txt_VolumeAnualConsumo.Text)
                   ' The concentration is load over discharge, 500 / 6000, shown to two places.
                   Assert.Equal("0,08", w.txt_ConcentracaoDBO.Text)
                   ' 90 = 10000 × 0,01 × 0,9 (Classe III), 80 = (10000 − 6000) × 0,02 and 35 = 500
                   ' × 0,07.
                   Assert.Equal("R$ 90,00 | R$ 80,00 | R$ 35,00 | R$ 205,00", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub DischargeLoadIsWorkedOutFromTheTypedConcentration()
        Ui.Run(Sub()
                   Dim w = Industria(Nothing)
                   w.rdbtt_ConcentracaoDeDBO.Checked = True
                   Ui.Type(w.txt_ConcentracaoDBO, "0,05")
                   Assert.Empty(Ui.Messages(Sub() w.btt_Calcular.PerformClick()))
                   ' Here the load is derived from the concentration: 0,05 × 6000 = 300. The
                   ' discharge is then 300 × 0,07 = 21,00.
                   Assert.Equal("300,00", w.txt_CargaAnualDBO.Text)
                   Assert.Equal("R$ 90,00 | R$ 80,00 | R$ 21,00 | R$ 191,00", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportIsOnePageWithTheChargesAndCancelWritesNothing()
        Ui.Run(Sub()
                   Dim w = Open("Irrigação", "Classe I")
                   Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
                   w.btt_Calcular.PerformClick()
                   Dim proposed As String = Nothing
                   Dim text = Ui.SaveReport(Sub() w.arquivoGerarRelatorioSalvarToolStripMenuItem.PerformClick(), proposed)
                   Assert.StartsWith("Irrigação_Uso.Interno_Metodologia.Vigente(Parâmetros.Predefinidos)_", proposed)
                   ' The file name starts with the type and a fixed predefined-parameter suffix.
                   ' The text contains one form feed and the 6,75 total.
                   Assert.Equal(1, text.Count(Function(c) c = vbFormFeed))
                   Assert.Contains("R$ 6,75", text)

                   Dim before = Directory.GetFiles(".").Length
                   Ui.SaveAs(Nothing, Sub() w.gerarRelatorioButton.PerformClick())
                   ' The file count in the working directory is the same before and after, so the
                   ' cancelled save wrote nothing.
                   Assert.Equal(before, Directory.GetFiles(".").Length)

                   ' This passes w's own radio button. The report can only reach 205,00 if the
                   ' load entry was chosen on the window that calculates, so discharge must be the
                   ' same window as w.
                   Dim discharge = Industria(w.rdbtt_CargaAnualDeDBO)
                   Ui.Type(discharge.txt_CargaAnualDBO, "500")
                   discharge.btt_Calcular.PerformClick()
                   Assert.Contains("R$ 205,00", Ui.SaveReport(Sub() discharge.gerarRelatorioButton.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMissingOrWrongInputGetsItsMessageAndClearsTheCharges()
        Ui.Run(Sub()
                   Dim w = Open("Indústria", "Classe III")
                   Dim calculate = Sub() w.btt_Calcular.PerformClick()
                   Assert.Equal({"Insira o Volume Anual de Captação!"}, Ui.Messages(calculate))
                   Ui.Type(w.txt_VolumeAnualCaptacao, "10000")
                   Assert.Equal({"Insira o Volume Anual de Lançamento!"}, Ui.Messages(calculate))
                   Ui.Type(w.txt_VolumeAnualLancado, "10000")
                   Assert.Equal({"O Volume Anual de Lançamento não pode ser maior ou igual ao Volume Anual de Captação!"}, Ui.Messages(calculate))
                   ' Besides the prompt, the refused discharge volume is cleared from its box.
                   Assert.Equal("", w.txt_VolumeAnualLancado.Text)
                   Ui.Type(w.txt_VolumeAnualLancado, "6000")
                   Ui.Messages(calculate)
                   w.rdbtt_CargaAnualDeDBO.Checked = True
                   Assert.Equal({"Insira a Carga Anual de DBO!"}, Ui.Messages(calculate))
                   w.rdbtt_ConcentracaoDeDBO.Checked = True
                   ' Switching the DBO entry changes which box the prompt asks for.
                   Assert.Equal({"Insira a Concentração de DBO!"}, Ui.Messages(calculate))
                   Ui.Type(w.txt_ConcentracaoDBO, "0,05")
                   calculate()
                   Assert.Equal("R$ 191,00", w.lbl_ValorCobradoTotal.Text)

                   w.txt_VolumeAnualCaptacao.Text = "0"
                   Assert.Equal({"O Volume Anual de Captação não pode ser igual 0!"}, Ui.Messages(calculate))
                   ' A zero intake clears every charge, hides the report button and disables the
                   ' report menu item.
                   Assert.Equal("R$ 0,00 | R$ 0,00 | R$ 0,00 | R$ 0,00", Charges(w))
                   Assert.False(w.gerarRelatorioButton.Visible)
                   Assert.False(w.arquivoGerarRelatorioToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub BoxesTakeOnlyANumberAndAnyKeyHidesTheReport()
        Ui.Run(Sub()
                   Dim w = Open("Irrigação", "Classe I")
                   Ui.Type(w.txt_VolumeAnualCaptacao, "1a0,0,5")
                   ' Letters are dropped and only the first comma is kept: "1a0,0,5" becomes
                   ' "10,05".
                   Assert.Equal("10,05", w.txt_VolumeAnualCaptacao.Text)
                   w.btt_Calcular.PerformClick()
                   Assert.True(w.gerarRelatorioButton.Visible)
                   Ui.Type(w.txt_VolumeAnualCaptacao, "x")
                   ' Even a rejected character hides the report button.
                   Assert.False(w.gerarRelatorioButton.Visible)
                   w.btt_Calcular.PerformClick()
                   Ui.PressKey(w.txt_VolumeAnualCaptacao, Keys.Delete)
                   ' The Delete key also hides the report button and disables the menu item, even
                   ' right after a recalculation.
                   Assert.False(w.gerarRelatorioButton.Visible)
                   Assert.False(w.arquivoGerarRelatorioToolStripMenuItem.Enabled)

                   w.cmbx_TipoUsuario.SelectedItem = "Selecione"
                   ' Going back to "Selecione" disables the class box too.
                   Assert.False(w.cmbx_ClasseCorpoHidrico.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MenusAndTheTitleBarCloseGoBackToTheStartMenu()
        Ui.Run(Sub()
                   Dim w = Open("Irrigação", "Classe I")
                   w.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.PerformClick()
                   ' The custom-parameter menu item opens the custom-parameter window. At 675 the
                   ' external-use item opens the transposition window.
                   Assert.True(Forms._01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Visible)
                   w.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.PerformClick()
                   Assert.True(Forms._01_01_01_02_MetodologiaVigenteFechadoTransposicao.Visible)
                   Dim menu = Forms._01_00_00_00_MenuInicial
                   menu.Hide()
                   w.Close()
                   Assert.True(menu.Visible)
                   ' Fechar and Início are each expected to dispose the window and bring the menu
                   ' back. A fresh window is opened on every pass because the previous one is
                   ' already disposed.
                   For Each menuItem In New Func(Of SimuladorDeCobranca1._01_01_01_01_MetodologiaVigenteFechadoUsoInterno, ToolStripMenuItem)() {
                       Function(window) window.arquivoFecharToolStripMenuItem, Function(window) window.janelasInicioToolStripMenuItem}
                       menu.Hide()
                       w = Open("Irrigação", "Classe I")
                       menuItem(w).PerformClick()
                       Assert.True(w.IsDisposed)
                       Assert.True(menu.Visible)
                   Next
                   w = Open("Irrigação", "Classe I")
                   w.arquivoSairToolStripMenuItem.PerformClick()
                   ' Sair is expected to dispose the start menu itself.
                   Assert.True(menu.IsDisposed)
               End Sub)
    End Sub
End Class
