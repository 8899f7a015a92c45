''' <summary>
''' Drives the Paranaíba basin window only through its controls and checks three things: the single
''' prompt each click is expected to raise, the three charge labels, and where the menus lead. Open
''' picks the user type before anything else. The type handler is what enables the class, base-year
''' and volume boxes and CALCULAR, so the later fields are filled only after they become usable.
''' Calculate clicks CALCULAR, and Charges joins the intake, discharge and total labels so one
''' string comparison covers all three. Most tests open the window, calculate, change one input and
''' calculate again on the same window.
''' </summary>
Public Class BaciaDoParanaibaTests

    Private Shared Function Open(tipo As String, classe As String, outorgado As String, medido As String, carga As String) As SimuladorDeCobranca1._01_03_01__00_BaciaDoParanaiba
        Dim w = Forms._01_03_01__00_BaciaDoParanaiba
        w.Show()
        w.cmbx_TipoUsuario.SelectedItem = tipo
        ' The class may be "Selecione" here. That text matches no case in the class handler, so
        ' the class coefficient keeps whatever value it already had.
        w.cmbx_ClasseCorpoHidrico.SelectedItem = classe
        w.anoBaseDeProgressaoComboBox.SelectedItem = "2018"
        Ui.Type(w.volumeAnualDeCaptacaoOutorgadoTextBox, outorgado)
        Ui.Type(w.volumeAnualDeCaptacaoMedidoTextBox, medido)
        Ui.Type(w.cargaAnualDeDBOTextBox, carga)
        Return w
    End Function

    Private Shared Function Calculate(w As SimuladorDeCobranca1._01_03_01__00_BaciaDoParanaiba) As List(Of String)
        Return Ui.Messages(Sub() w.btt_Calcular.PerformClick())
    End Function

    ''' <summary>
    ''' The order is intake | discharge | total. The expected strings in the tests follow that
    ''' order.
    ''' </summary>
    Private Shared Function Charges(w As SimuladorDeCobranca1._01_03_01__00_BaciaDoParanaiba) As String
        Return String.Join(" | ", w.lbl_ValorCobradoCaptacao.Text, w.lbl_ValorCobradoLancamento.Text, w.lbl_ValorCobradoTotal.Text)
    End Function

    <Fact>
    Public Sub FarmSectorsScaleByTheirReservoirAnswer()
        Ui.Run(Sub()
                   ' Sim: Kcap 0,07 · 1,1; ratio 0,5 → (20000 + 40000 + 20000) · 0,01 · 0,077.
                   Dim w = Open("Aquicultura", "Selecione", "100000", "50000", "1000")
                   Assert.Empty(Calculate(w))
                   w.cmbx_ClasseCorpoHidrico.SelectedItem = "Classe I"
                   Assert.Equal({"Selecione a Eficiência de Remoção da Carga Anual de DBO!"}, Calculate(w))
                   w.eficienciaDeRemocaoCODBOComboBox.SelectedItem = "75 - 85%"
                   w.simRadioButton.Checked = True
                   Assert.Empty(Calculate(w))
                   ' The discharge figure is the DBO load times 0,07 (1000 → 70,00), and the total
                   ' adds it to the 61,60 intake charge.
                   Assert.Equal("R$ 61,60 | R$ 70,00 | R$ 131,60", Charges(w))
                   w.Close()

                   ' Não: Kcap 0,1 · 1,1; ratio 0,8 → (20000 + 64000) · 0,01 · 0,11; no load.
                   w = Open("Irrigação", "Classe I", "100000", "80000", "0")
                   w.naoRadioButton.Checked = True
                   Assert.Empty(Calculate(w))
                   ' A zero DBO load gives a zero discharge charge, so the total equals the intake
                   ' charge.
                   Assert.Equal("R$ 92,40 | R$ 0,00 | R$ 92,40", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub IndustriaBillsTheMeasuredVolumeAboveTheLicence()
        Ui.Run(Sub()
                   Dim w = Open("Indústria", "Selecione", "100000", "120000", "500")
                   w.eficienciaDeRemocaoCODBOComboBox.SelectedItem = "0 - 74%"
                   ' This is the same pattern as the farm test: no message with no class, then the
                   ' reuse prompt once Classe III is chosen.
                   Assert.Empty(Calculate(w))
                   w.cmbx_ClasseCorpoHidrico.SelectedItem = "Classe III"
                   Assert.Equal({"Selecione o Indice de Reutilização de Água!"}, Calculate(w))
                   w.indiceDeReutilizacaoComboBox.SelectedItem = "21 - 40%"
                   w.indiceDeAguaDeReusoComboBox.SelectedItem = "41 - 60%"
                   Assert.Empty(Calculate(w))
                   ' 1080,00 = 120000 × 0,01 × 0,9. The measured volume is billed because it is
                   ' above the 100000 licence, and it is scaled by the Classe III coefficient.
                   ' Both reuse handlers set 1, so their choices leave the figure unchanged. The
                   ' discharge is 500 × 0,07 = 35,00.
                   Assert.Equal("R$ 1.080,00 | R$ 35,00 | R$ 1.115,00", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaneamentoWithNothingMeasuredBillsTheLicence()
        Ui.Run(Sub()
                   Dim w = Open("Saneamento", "Classe IV", "100000", "0", "2000")
                   ' The type handler enables the reservoir panel only for Aquicultura,
                   ' Dessedentação Animal and Irrigação. Saneamento enables the loss panel
                   ' instead.
                   Assert.False(w.reservatorioPanel.Enabled)
                   w.eficienciaDeRemocaoCODBOComboBox.SelectedItem = "86 - 100%"
                   Assert.Equal({"Selecione o Intervalo do Índice de Perdas na Distribuição!"}, Calculate(w))
                   w.intervaloIndiceDePerdasComboBox.SelectedItem = "Ipd < 32%"
                   Assert.Empty(Calculate(w))
                   ' With nothing measured, the licence is billed: 100000 × 0,01 × 0,8 (Classe IV)
                   ' = 800,00. The loss-interval handler sets 1, so it changes nothing. The
                   ' discharge is 2000 × 0,07 = 140,00.
                   Assert.Equal("R$ 800,00 | R$ 140,00 | R$ 940,00", Charges(w))
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMissingInputGetsItsMessageAndResetsTheCharges()
        Ui.Run(Sub()
                   Dim w = Open("Dessedentação Animal", "Classe II", "", "", "")
                   ' Each click yields exactly one prompt, in a fixed order: granted volume
                   ' missing, granted volume zero, measured volume, DBO load, then the reservoir
                   ' answer.
                   Assert.Equal({"Insira o Volume Anual de Captação Outorgado!"}, Calculate(w))
                   w.volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0"
                   Assert.Equal({"O Volume Anual de Captação Outorgado não pode ser igual a 0!"}, Calculate(w))
                   w.volumeAnualDeCaptacaoOutorgadoTextBox.Text = "100000"
                   Assert.Equal({"Insira o Volume Anual de Captação Medido!"}, Calculate(w))
                   w.volumeAnualDeCaptacaoMedidoTextBox.Text = "100000"
                   Assert.Equal({"Insira a Carga Anual de DBO!"}, Calculate(w))
                   w.cargaAnualDeDBOTextBox.Text = "0"
                   Assert.Equal({"A captação é feita em reservatório privado ou  construído com recursos próprios? 'SIM' ou 'NÃO'?!"}, Calculate(w))
                   w.naoRadioButton.Checked = True
                   Calculate(w)
                   ' 100,00 = 100000 × 0,01 × 0,1 for a Não answer, with Classe II at 1. The zero
                   ' load leaves the discharge charge at 0,00.
                   Assert.Equal("R$ 100,00 | R$ 0,00 | R$ 100,00", Charges(w))
                   w.volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                   Calculate(w)
                   ' Clearing the measured volume after a good calculation sends all three labels
                   ' back to zero instead of leaving the previous figures on screen.
                   Assert.Equal("R$ 0,00 | R$ 0,00 | R$ 0,00", Charges(w))

                   ' "Selecione" makes the type handler's chosen flag False, which disables
                   ' CALCULAR and the inputs and writes R$ 0,00 in the labels.
                   w.cmbx_TipoUsuario.SelectedItem = "Selecione"
                   Assert.False(w.btt_Calcular.Enabled)
                   Assert.False(w.volumeAnualDeCaptacaoOutorgadoTextBox.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MenusOpenTheirWindowsAndClosingBringsBackTheStartMenu()
        Ui.Run(Sub()
                   Dim w = Forms._01_03_01__00_BaciaDoParanaiba
                   w.Show()
                   Dim items = {w.janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem, w.janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem,
                                w.janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem, w.janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem,
                                w.janelasNovaMetodologiaUsoInternoToolStripMenuItem, w.janelasNovaMetodologiaPCHToolStripMenuItem, w.janelasNovaMetodologiaTransposiçãoToolStripMenuItem,
                                w.Produto01ToolStripMenuItem, w.Produto02ToolStripMenuItem,
                                w.Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem, w.Produto04SimuladorDaCobrançaToolStripMenuItem, w.ajudaSobreSiCUAToolStripMenuItem}
                   For Each item In items
                       ' Windows opened by earlier items stay open. Each click is therefore
                       ' compared with the visible set taken just before it, and must add exactly
                       ' one new visible window. item.Name identifies the item that failed.
                       Dim before = Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
                       item.PerformClick()
                       Assert.True(1 = Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Except(before).Count(), item.Name)
                   Next
                   ' LoadFile stores the name it is given in Text, so this shows which file the
                   ' Produto 03 window asked to load.
                   Assert.Equal("RELATORIO-016-2016-RT03-REV00.pdf", Forms.Produto03.produto03AxAcroPDF.Text)

                   Dim menu = Forms._01_00_00_00_MenuInicial
                   ' The start menu is hidden first, so its becoming visible can only come from
                   ' this window's FormClosed handler.
                   menu.Hide()
                   w.Close()
                   Assert.True(menu.Visible)
                   ' Fechar and Início are each expected to dispose the window and bring the menu
                   ' back. The window is fetched again on every pass because the previous one is
                   ' already disposed.
                   For Each menuItem In New Func(Of SimuladorDeCobranca1._01_03_01__00_BaciaDoParanaiba, ToolStripMenuItem)() {
                       Function(window) window.arquivoFecharToolStripMenuItem, Function(window) window.janelasInicioToolStripMenuItem}
                       menu.Hide()
                       w = Forms._01_03_01__00_BaciaDoParanaiba
                       w.Show()
                       menuItem(w).PerformClick()
                       Assert.True(w.IsDisposed)
                       Assert.True(menu.Visible)
                   Next
                   w = Forms._01_03_01__00_BaciaDoParanaiba
                   w.Show()
                   w.arquivoSairToolStripMenuItem.PerformClick()
                   ' Sair is expected to dispose the start menu itself, not just this window.
                   Assert.True(menu.IsDisposed)
               End Sub)
    End Sub
End Class
