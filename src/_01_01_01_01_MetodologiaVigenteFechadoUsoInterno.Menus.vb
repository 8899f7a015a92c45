' Handles the menu and input events of a Windows Forms window. The Arquivo and Janelas items
' either close this window and then show or close the default instance of
' _01_00_00_00_MenuInicial, or open another form's default instance at this window's current
' desktop position. Each item that opens a window sets StartPosition to Manual, then assigns
' DesktopLocation, then calls Show, so the new window appears on top of this one while this one
' stays open. Five parameter text boxes share one KeyDown rule: pressing Delete hides and disables
' the report button and disables the matching Arquivo menu item.
Partial Public Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits System.Windows.Forms.Form

#Region "Menus"

#Region "Menu Arquivo"

    ''' <summary>
    ''' Close does not stop the handler, so the next line still runs and the user ends up back on
    ''' the start window after this one closes.
    ''' </summary>
    Private Sub arquivoFecharToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles arquivoFecharToolStripMenuItem.Click

        'fecha janela atual
        Me.Close()

        'abre janela principal
        _01_00_00_00_MenuInicial.Show()

    End Sub

    ''' <summary>
    ''' Unlike Fechar, this closes the main menu's default instance as well instead of showing it,
    ''' so neither window is left open by this handler.
    ''' </summary>
    Private Sub arquivoSairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles arquivoSairToolStripMenuItem.Click

        'fecha janela atual
        Me.Close()

        'fecha janela principal
        _01_00_00_00_MenuInicial.Close()

    End Sub

#End Region

#Region "Menu Janelas"

    ''' <summary>
    ''' Same two steps as arquivoFechar: close this window, then show the main menu again.
    ''' </summary>
    Private Sub janelasInicioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasInicioToolStripMenuItem.Click

        'fecha janela atual
        Me.Close()

        'abre janela principal
        _01_00_00_00_MenuInicial.Show()

    End Sub

    ''' <summary>
    ''' This item opens the _01_01_01_02_MetodologiaVigenteFechadoTransposicao form; this window is
    ''' not closed, so both stay open.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        ' StartPosition must already be Manual here and before Show, otherwise the form picks its
        ' own position when it is first shown and ignores this value. Example: if this window's
        ' top-left corner is at (100, 50), the new window opens with its top-left corner at (100,
        ' 50).
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()

    End Sub

    ''' <summary>
    ''' This item opens the _01_01_02_01_MetodologiaVigenteAbertoUsoInterno form alongside this one.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        ' Same placement rule as above: the new window is placed at this window's top-left corner.
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()

    End Sub

    ''' <summary>
    ''' This item opens the _01_01_02_02_MetodologiaVigenteAbertoTransposicao form alongside this
    ''' one.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()

    End Sub

    ''' <summary>
    ''' Opens the _01_02_01_00_MetodologiaPropostaUsoInterno form, placed over this window.
    ''' </summary>
    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()

    End Sub

    ''' <summary>
    ''' Opens the _01_02_02_00_MetodologiaPropostaPCH form, placed over this window.
    ''' </summary>
    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_02_02_00_MetodologiaPropostaPCH.Show()

    End Sub

    ''' <summary>
    ''' This item opens the _01_02_03_00_MetodologiaPropostaAlocacaoExterna form.
    ''' </summary>
    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()

    End Sub

    ''' <summary>
    ''' This item opens the _01_03_01__00_BaciaDoParanaiba form at this window's position.
    ''' </summary>
    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click

        'define onde startara a nova janela
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation

        'abre janela
        _01_03_01__00_BaciaDoParanaiba.Show()

    End Sub

#End Region

#Region "Menu Ajuda"

    ''' <summary>
    ''' Help windows follow the same Manual, location, Show sequence as the Janelas items.
    ''' </summary>
    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click

        'define onde startara a nova janela
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = Me.DesktopLocation

        'abre janela
        ManualDoUsuario.Show()

    End Sub

    ''' <summary>
    ''' Opens Produto01 over this window; the Produto02 to Produto04 handlers below follow the same
    ''' steps with their own forms.
    ''' </summary>
    Private Sub Produto01ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto01ToolStripMenuItem.Click

        'define onde startara a nova janela
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = Me.DesktopLocation

        'abre janela
        Produto01.Show()

    End Sub

    Private Sub Produto02ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto02ToolStripMenuItem.Click

        'define onde startara a nova janela
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = Me.DesktopLocation

        'abre janela
        Produto02.Show()

    End Sub

    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click

        'define onde startara a nova janela
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = Me.DesktopLocation

        'abre janela
        Produto03.Show()

    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click

        'define onde startara a nova janela
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = Me.DesktopLocation

        'abre janela
        Produto04.Show()

    End Sub

#End Region

#End Region

#Region "Parâmetros"

    ''' <summary>
    ''' Only the Delete key changes state here; any other key leaves the report controls as they
    ''' are. Nothing in this handler sets them back to visible or enabled.
    ''' </summary>
    Private Sub txt_VolumeAnualCaptacao_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_VolumeAnualCaptacao.KeyDown

        'ao deletar txt, impede geração de relatório
        If e.KeyCode = Keys.Delete Then

            ' The button and the Arquivo menu item are both turned off, which closes both routes
            ' to report generation after a value may have been cleared.
            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same Delete rule as txt_VolumeAnualCaptacao_KeyDown, applied to the consumption volume box.
    ''' </summary>
    Private Sub txt_VolumeAnualConsumo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_VolumeAnualConsumo.KeyDown

        'ao deletar txt, impede geração de relatório
        If e.KeyCode = Keys.Delete Then

            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same Delete rule, applied to the launched volume box.
    ''' </summary>
    Private Sub txt_VolumeAnualLancado_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_VolumeAnualLancado.KeyDown

        'ao deletar txt, impede geração de relatório
        If e.KeyCode = Keys.Delete Then

            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same Delete rule, applied to the DBO load box.
    ''' </summary>
    Private Sub txt_CargaAnualDBO_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_CargaAnualDBO.KeyDown

        'ao deletar txt, impede geração de relatório
        If e.KeyCode = Keys.Delete Then

            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same Delete rule, applied to the DBO concentration box.
    ''' </summary>
    Private Sub txt_ConcentracaoDBO_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_ConcentracaoDBO.KeyDown

        'ao deletar txt, impede geração de relatório
        If e.KeyCode = Keys.Delete Then

            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Opens the SiCUA_SOBRE window with the same placement steps as the other help items.
    ''' </summary>
    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click

        'define onde startara a nova janela
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = Me.DesktopLocation

        'abre janela
        SiCUA_SOBRE.Show()

    End Sub

End Class
