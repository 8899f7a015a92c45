Imports SimuladorDeCobranca1.funcoes_gerais
Partial Public Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits System.Windows.Forms.Form

#Region "Menu Arquivo"

    'Cria o comando para fechar a janela e retornar para o Menu Inicial, após clicar no comando FECHAR presente na barra de ferramentas da borda superior da janela obtida após clicar no botão PARÂMETROS PERSONALIZADOS (USO INTERNO)
    Private Sub arquivoFecharToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoFecharToolStripMenuItem.Click
        ' Close does not end this method, so the start menu is still shown afterwards. The Close
        ' and Show order matters only for which window ends up in front.
        Me.Close() 'Comando para fechar a janela
        _01_00_00_00_MenuInicial.Show() 'Comando para retornar para o Menu Inicial
    End Sub

    'Cria o comando para fechar a janela e o Menu Inicial, após clicar no comando SAIR presente na barra de ferramentas da borda superior da janela obtida após clicar no botão PARÂMETROS PERSONALIZADOS (USO INTERNO)
    Private Sub arquivoSairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoSairToolStripMenuItem.Click
        ' Exit closes this window first and then the start menu. Unlike Close, it does not show
        ' any other window.
        Me.Close() 'Comando para fechar  janela
        _01_00_00_00_MenuInicial.Close() 'Comando para fechar o Menu Inicial
    End Sub

#End Region

#Region "Menu Janelas"

    'Cria o comando para fechar este formulário (01_01_02_01_MetodologiaVigenteAbertoUsoInterno), para obter o formulário INÍCIO da barra de ferramentas da borda superior da janela obtida após clicar no botão PARÂMETROS PERSONALIZADOS
    Private Sub janelasInicioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasInicioToolStripMenuItem.Click
        ' This does the same as File > Close, so keep the two handlers alike.
        Me.Close() 'Comando para fechar a janela
        _01_00_00_00_MenuInicial.Show() 'Comando para abrir a janela Menu Inicial
    End Sub

    'Comando para esconder este formulário (01_01_02_01_MetodologiaVigenteAbertoUsoInterno) e abrir outro, conforme descrito abaixo:
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        ' StartPosition is read only when the window is first shown, so it and DesktopLocation
        ' must be set before Show. The same order is used for every window opened from this form.
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show() 'Comando para abrir o formulário PARÂMETROS PREDEFINIDOS (USO INTERNO) obtido após clicar no botão PARÂMETROS PREDEFINIDOS pertencente ao menu MODELO PREDEFINIDO presente 01_00_01_00_MenuModeloPropostaMetodologiaVigente
        ' The window is hidden rather than closed, so this instance and the values typed into it
        ' are kept for when the user comes back. Show is called before Hide so a visible window is
        ' always on screen.
        Me.Hide() 'Comando para esconder (não fechar) a janela
    End Sub

    'Comando para abrir outro formulário, conforme descrito abaixo:
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        ' Unlike the predefined internal-use window above, opening this one leaves the current
        ' window visible, so both stay open.
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show() 'Comando para abrir o formulário PARÂMETROS PREDEFINIDOS (USO EXTERNO) obtido após clicar no botão PARÂMETROS PREDEFINIDOS pertencente ao menu ANÁLISE DE TRANSPOSIÇÃO presente 01_00_02_00_MenuModeloPropostaMetodologiaVigente.vb
    End Sub

    'Comando para abrir outro formulário, conforme descrito abaixo:
    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        ' This window stays open alongside the current one. Only the predefined internal-use item
        ' hides it.
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show() 'Comando para abrir o formulário PARÂMETROS PERSONALIZADOS (USO EXTERNO) obtido após clicar no botão PARÂMETROS PERSONALIZADOS pertencente ao menu ANÁLISE DE TRANSPOSIÇÃO presente 01_00_02_00_MenuModeloPropostaMetodologiaVigente.vb
    End Sub

    'Comando para abrir outro formulário, conforme descrito abaixo:
    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        ' This window opens next to this one, and the current window is neither hidden nor closed.
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show() 'Comando para abrir o formulário PARÂMETROS PERSONALIZADOS (USO INTERNO) obtido após clicar no botão USO INTERNO pertencente ao menu NOVA METODOLOGIA presente 01_00_01_00_MenuModeloPropostaMetodologiaVigente.vb
    End Sub

    'Comando para abrir outro formulário, conforme descrito abaixo:
    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = Me.DesktopLocation  'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_02_02_00_MetodologiaPropostaPCH.Show() 'Comando para abrir o formulário PARÂMETROS PERSONALIZADOS (USO EXTERNO) obtido após clicar no botão PARÂMETROS PCH pertencente ao menu NOVA METODOLOGIA presente 01_00_01_00_MenuModeloPropostaMetodologiaVigente.vb
    End Sub

    'Comando para abrir outro formulário, conforme descrito abaixo:
    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = Me.DesktopLocation  'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show() 'Comando para abrir o formulário PARÂMETROS PERSONALIZADOS (USO EXTERNO) obtido após clicar no botão TRANSPOSIÇÃO pertencente ao menu NOVA METODOLOGIA presente 01_00_01_00_MenuModeloPropostaMetodologiaVigente.vb
    End Sub

    'Comando para abrir outro formulário, conforme descrito abaixo:
    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        ' The river-basin window is opened without hiding this one, so the entered parameters stay
        ' on screen.
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        _01_03_01__00_BaciaDoParanaiba.Show() 'Comando para abrir o formulário BACIA DO PARANAÍBA
    End Sub

#End Region

#Region "Menu Ajuda"

    'Cria o comando comando para obter a janela de ajuda
    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        ' The manual opens on top of this window, which stays open and editable.
        ManualDoUsuario.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        ManualDoUsuario.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        ManualDoUsuario.Show() 'Comando para abrir o formulário MANUAL DO USUÁRIO obtido após clicar em MANUAL DO USUÁRIO, presente 01_00_00_00_MenuInicial
    End Sub

    'Cria o comando para abrir a janela SOBRE O SiCUA
    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        ' This follows the same centre-then-place-then-show order as the other windows opened
        ' here.
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = Me.DesktopLocation
        SiCUA_SOBRE.Show()
    End Sub

#End Region

#Region "Botões"

    'Cria o comando para abrir a janela do PRODUTO 01, presente no menu GERAR RELATÓRIO
    Private Sub Produto01ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto01ToolStripMenuItem.Click
        Produto01.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        Produto01.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        ' The same Produto01 instance is shared with the predefined-parameters window. Whether it
        ' opens empty or partly filled depends on which window opened it last.
        Produto01.Show() 'Caso o comando seja dado na janela PARÂMETROS PERSONALIZADOS (USO INTERNO), a janela PRODUTO 01 será aberta para o preenchimento dos dados. Caso o comando seja dado na janela PARÂMETROS PREDEFINIDOS (USO INTERNO), a janela PRODUTO 01 será aberta com alguns dos dados preenchidos
    End Sub

    'Cria o comando para abrir a janela do PRODUTO 02, presente no menu GERAR RELATÓRIO
    Private Sub Produto02ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto02ToolStripMenuItem.Click
        Produto02.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        Produto02.DesktopLocation = Me.DesktopLocation  'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        Produto02.Show() 'Comando para abrir o formulário de dados do PRODUTO 02 obtido após clicar no item PRODUTO 02, presente no menu GERAR RELATÓRIO da barra de ferramentas, na borda superior da janela
    End Sub

    'Cria o comando para abrir a janela do PRODUTO 03, presente no menu GERAR RELATÓRIO
    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click
        Produto03.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        Produto03.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        Produto03.Show() 'Comando para abrir o formulário de dados do PRODUTO 03, obtido após clicar no item PRODUTO 03, presente no menu GERAR RELATÓRIO da barra de ferramentas, na borda superior da janela
    End Sub

    'Cria o comando para abrir a janela do PRODUTO 04, presente no menu GERAR RELATÓRIO
    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        Produto04.StartPosition = FormStartPosition.Manual 'Configura o comando para que a janela abra de modo centralizado
        Produto04.DesktopLocation = Me.DesktopLocation 'Configura o comando para que a janela abra na mesma tela de onde o comando foi dado. Comando necessário no uso de monitores duplos
        Produto04.Show() 'Comando para abrir o formulário de dados do PRODUTO 04, obtido após clicar no item PRODUTO 04, presente no menu GERAR RELATÓRIO da barra de ferramentas, na borda superior da janela
    End Sub

    ''' <summary>
    ''' Only the Delete key is checked here. Backspace, typing or pasting into this field leave
    ''' report generation as it was, and nothing in this file turns it back on.
    ''' </summary>
    Private Sub txt_VolumeAnualCaptacao_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_VolumeAnualCaptacao.KeyDown

        If e.KeyCode = Keys.Delete Then
            ' The button is hidden and disabled, and the File menu item is disabled too. Keep all
            ' three in step, or a report could still be started from whichever path was left open.
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' This is the same rule as for the annual withdrawal volume field. Every input field in this
    ''' region repeats it, so a new field needs its own handler to get the same behaviour.
    ''' </summary>
    Private Sub txt_VolumeAnualConsumo_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_VolumeAnualConsumo.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub txt_VolumeAnualLancado_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_VolumeAnualLancado.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub txt_CargaAnualDBO_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CargaAnualDBO.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub txt_ConcentracaoDBO_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_ConcentracaoDBO.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Deleting text in the irrigation consumption coefficient also withdraws report generation. It
    ''' is treated like any other input.
    ''' </summary>
    Private Sub txt_CoeficienteDeConsumoIrrigacao_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CoeficienteDeConsumoIrrigacao.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub txt_CoeficienteDeLancamento_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CoeficienteDeLancamento.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The multiplier coefficient follows the same Delete rule as every other field.
    ''' </summary>
    Private Sub txt_CoeficienteMultiplicadorT_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_CoeficienteMultiplicadorT.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The unit price fields for withdrawal, consumption and discharge each need their own handler.
    ''' Each one blocks report generation on Delete.
    ''' </summary>
    Private Sub txt_PrecoPublicoUnitarioCaptacao_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_PrecoPublicoUnitarioCaptacao.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub txt_PrecoPublicoUnitarioConsumo_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_PrecoPublicoUnitarioConsumo.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub txt_PrecoPublicoUnitarioLancamento_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_PrecoPublicoUnitarioLancamento.KeyDown

        If e.KeyCode = Keys.Delete Then
            Me.gerarRelatorioButton.Visible = False
            Me.gerarRelatorioButton.Enabled = False
            Me.arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If
    End Sub

#End Region

End Class
