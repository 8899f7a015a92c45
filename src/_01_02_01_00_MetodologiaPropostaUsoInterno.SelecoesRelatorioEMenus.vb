Partial Public Class _01_02_01_00_MetodologiaPropostaUsoInterno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing this window brings the start menu back, since the windows that open it hide
    ''' themselves.
    ''' </summary>
    Private Sub _01_02_01_00_MetodologiaPropostaUsoInterno_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Me.Close in the menu handlers below also raises FormClosed, so the start menu is shown
        ' here even when a handler then shows or closes it itself.
        _01_00_00_00_MenuInicial.Show()
    End Sub

    ''' <summary>
    ''' A changed input makes the figures on screen stale, so the report is hidden until CALCULAR
    ''' runs again.
    ''' </summary>
    Private Sub ocultarRelatorio()
        gerarRelatorioButton.Enabled = False
        gerarRelatorioButton.Visible = False
        ' Only this menu entry is disabled here; the Salvar entry that also runs
        ' gerarRelatorioButton_Click is not touched by this method.
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' A user type enables Classe, Ano Base, CALCULAR and exactly the inputs that CALCULAR reads
    ''' for that type; "Selecione" disables them again.
    ''' </summary>
    Private Sub tipoDoUsuarioComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipoDoUsuarioComboBox.SelectedIndexChanged
        Dim tipo As String = tipoDoUsuarioComboBox.SelectedItem
        Dim escolhido As Boolean = tipo <> "Selecione"
        ' And evaluates both sides, which is harmless for two Booleans. For "Irrigação", escolhido
        ' is True and comLancamento is False, so the two discharge inputs stay disabled. For
        ' "Mineração", both are True.
        Dim comLancamento As Boolean = escolhido And tipo <> "Irrigação"

        classeDoCorpoHidricoComboBox.Enabled = escolhido
        anoBaseComboBox.Enabled = escolhido
        calcularButton.Enabled = escolhido
        volumeAnualDeCaptacaoOutorgadoTextBox.Enabled = escolhido
        volumeAnualDeCaptacaoMedidoTextBox.Enabled = escolhido
        volumeAnualDeLancamentoOutorgadoTextBox.Enabled = comLancamento
        volumeAnualDeDiluicaoTextBox.Enabled = comLancamento

        ' The first = assigns and the second = compares, so the panel is enabled only when tipo
        ' equals "Indústria".
        industriaPanel.Enabled = tipo = "Indústria"
        ' The combo boxes copy the panel's state so that their own Enabled property agrees with
        ' the panel's.
        indiceDeReutilizacaoDeAguaComboBox.Enabled = industriaPanel.Enabled
        indiceDeAguaDeReusoComboBox.Enabled = industriaPanel.Enabled

        saneamentoPanel.Enabled = tipo = "Saneamento"
        consumoPerCapitaTextBox.Enabled = saneamentoPanel.Enabled
        indiceDePerdasNaDistribuicaoTextBox.Enabled = saneamentoPanel.Enabled
        indiceDePerdasNoFaturamentoTextBox.Enabled = saneamentoPanel.Enabled

        irrigacaoPanel.Enabled = tipo = "Irrigação"
        metodoDeIrrigacaoComboBox.Enabled = irrigacaoPanel.Enabled
        tipoDeCultivoComboBox.Enabled = irrigacaoPanel.Enabled

        ' Three types share this panel. "Irrigação" enables it together with irrigacaoPanel, while
        ' "Aquicultura" and "Criação Animal" enable it alone.
        usoRuralPanel.Enabled = tipo = "Irrigação" Or tipo = "Aquicultura" Or tipo = "Criação Animal"

        ' Only a change of user type resets the four results, because figures computed for another
        ' type no longer apply. The other input handlers only hide the report and leave the last
        ' figures on screen.
        resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
        resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
        resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
        resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
        ocultarRelatorio()
    End Sub

    ''' <summary>
    ''' Classe sets the class coefficient with the figures of the methodology in force. That
    ''' methodology has no Classe Especial: 1 leaves the product unchanged.
    ''' </summary>
    Private Sub classeDoCorpoHidricoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles classeDoCorpoHidricoComboBox.SelectedIndexChanged
        ' There is no Case Else, so an item not listed here keeps the coefficient from the
        ' previous selection, starting from whatever value the field already holds.
        Select Case classeDoCorpoHidricoComboBox.SelectedItem
            Case "Especial" : coeficienteDeClasseDoCorpoHidrico = 1
            ' The D suffix makes these Decimal literals. As a multiplier, 1.1 turns 100 into 110,
            ' while Classe IV's 0.8 turns it into 80.
            Case "Classe I" : coeficienteDeClasseDoCorpoHidrico = 1.1D
            Case "Classe II" : coeficienteDeClasseDoCorpoHidrico = 1
            Case "Classe III" : coeficienteDeClasseDoCorpoHidrico = 0.9D
            Case "Classe IV" : coeficienteDeClasseDoCorpoHidrico = 0.8D
        End Select
        ocultarRelatorio()
    End Sub

    ' The first commit gives no figure for any reuse range, irrigation method or crop type: each
    ' choice sets 1, which leaves the product unchanged.
    Private Sub indiceDeReutilizacaoDeAguaComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles indiceDeReutilizacaoDeAguaComboBox.SelectedIndexChanged
        indiceDeReutilizacaoDeAgua = 1
        ocultarRelatorio()
    End Sub

    Private Sub indiceDeAguaDeReusoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles indiceDeAguaDeReusoComboBox.SelectedIndexChanged
        ' This sets a separate field from indiceDeReutilizacaoDeAgua above, so the two reuse
        ' inputs stay independent even though both now set 1.
        indiceDeAguaDeReuso = 1
        ocultarRelatorio()
    End Sub

    Private Sub metodoDeIrrigacaoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles metodoDeIrrigacaoComboBox.SelectedIndexChanged
        coeficienteSistemaDeIrrigacao = 1
        ocultarRelatorio()
    End Sub

    Private Sub tipoDeCultivoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipoDeCultivoComboBox.SelectedIndexChanged
        coeficienteDeManejoDoSolo = 1
        ocultarRelatorio()
    End Sub

    ''' <summary>
    ''' Switching a radio pair raises CheckedChanged twice, once for the button cleared and once for
    ''' the one checked, so this runs twice and repeats the same three assignments.
    ''' </summary>
    Private Sub entrada_Changed(sender As Object, e As EventArgs) Handles anoBaseComboBox.SelectedIndexChanged, simRadioButton.CheckedChanged, naoRadioButton.CheckedChanged, simManejoRadioButton.CheckedChanged, naoManejoRadioButton.CheckedChanged, simRuralRadioButton.CheckedChanged, naoRuralRadioButton.CheckedChanged
        ocultarRelatorio()
    End Sub

    ''' <summary>
    ''' Writes the report of the selected type. The report Subs read the figures through this
    ''' window's default instance.
    ''' </summary>
    Private Sub gerarRelatorioButton_Click(sender As Object, e As EventArgs) Handles gerarRelatorioButton.Click, arquivoGerarRelatorioSalvarToolStripMenuItem.Click
        ' Using disposes the RelatoriosPDF object when the chosen report Sub returns, and also
        ' when it throws.
        Using relatorio As New RelatoriosPDF()
            ' With "Selecione" or no item, no Case matches and nothing is written. The button is
            ' also hidden until CALCULAR runs.
            Select Case tipoDoUsuarioComboBox.SelectedItem
                Case "Indústria" : relatorio.relatorioIndustriaPDF()
                Case "Saneamento" : relatorio.relatorioSaneamentoPDF()
                Case "Irrigação" : relatorio.relatorioIrrigacaoPDF()
                ' Two user types share one report layout here, as "Mineração" and "Outros" do on
                ' the next line.
                Case "Aquicultura", "Criação Animal" : relatorio.relatorioAquiculturaECriacaoAnimalPDF()
                Case "Mineração", "Outros" : relatorio.relatorioOutrosEMineracaoPDF()
            End Select
        End Using
    End Sub

#Region "Menus"

    ''' <summary>
    ''' File &gt; Fechar and Janelas &gt; Início share this handler.
    ''' </summary>
    Private Sub arquivoFecharToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoFecharToolStripMenuItem.Click, janelasInicioToolStripMenuItem.Click
        Me.Close()
        ' FormClosed has already shown this same default instance, so this call repeats it on a
        ' form that is visible.
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub arquivoSairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoSairToolStripMenuItem.Click
        Me.Close()
        ' Me.Close runs FormClosed first, which shows the start menu, and then this line closes
        ' that menu.
        _01_00_00_00_MenuInicial.Close()
    End Sub

    ''' <summary>
    ''' Opens a window beside this one, at this window's place.
    ''' </summary>
    Private Sub abrir(janela As Form)
        ' Without Manual, the form's own StartPosition rule would choose where it appears when
        ' first shown, and DesktopLocation would not decide it.
        janela.StartPosition = FormStartPosition.Manual
        ' The new window opens with its corner on this window's corner, covering it rather than
        ' opening elsewhere on the screen.
        janela.DesktopLocation = Me.DesktopLocation
        ' Show is modeless, so this window stays open and usable behind the new one.
        janela.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        ' The argument is the form's default instance, so a second click shows the same window
        ' again and moves it back to this window's place.
        abrir(_01_01_01_01_MetodologiaVigenteFechadoUsoInterno)
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        abrir(_01_01_01_02_MetodologiaVigenteFechadoTransposicao)
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        abrir(_01_01_02_01_MetodologiaVigenteAbertoUsoInterno)
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        abrir(_01_01_02_02_MetodologiaVigenteAbertoTransposicao)
    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        abrir(_01_02_02_00_MetodologiaPropostaPCH)
    End Sub

    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        abrir(_01_02_03_00_MetodologiaPropostaAlocacaoExterna)
    End Sub

    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        ' Each entry below follows the same path through abrir, with a different default instance.
        abrir(_01_03_01__00_BaciaDoParanaiba)
    End Sub

    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        abrir(ManualDoUsuario)
    End Sub

    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        abrir(SiCUA_SOBRE)
    End Sub

    Private Sub Produto01ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto01ToolStripMenuItem.Click
        ' Each Produto entry reuses one default instance per form. Once that window is closed, the
        ' next click builds a new one.
        abrir(Produto01)
    End Sub

    Private Sub Produto02ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto02ToolStripMenuItem.Click
        abrir(Produto02)
    End Sub

    Private Sub Produto03ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto03ToolStripMenuItem.Click
        abrir(Produto03)
    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        ' This entry and Produto03 above both go through abrir, like the other Janelas entries.
        abrir(Produto04)
    End Sub

#End Region

End Class
