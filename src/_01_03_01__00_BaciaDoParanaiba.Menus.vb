' Handles the menu bar of this window, whose items either leave it or open other windows of the
' program next to it. The leave items close this window, then show or close the initial menu form
' through its default form instance. Each open item sets the target window's start position to
' manual and copies this window's desktop location onto it before calling Show, so the new window
' appears at the same spot. Show is non-modal, so this window stays open and usable behind the one
' it opens.
Partial Public Class _01_03_01__00_BaciaDoParanaiba
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing this window first and then showing the initial menu swaps one window for the other.
    ''' The menu is reached through its default instance, so this class keeps no reference to it.
    ''' </summary>
    Private Sub arquivoFecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoFecharToolStripMenuItem.Click
        'VOLTA para o MENU INICIAL
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    ''' <summary>
    ''' Unlike the close item, this one also closes the initial menu. Windows already opened from
    ''' the items below are not closed by this handler.
    ''' </summary>
    Private Sub arquivoSairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoSairToolStripMenuItem.Click
        'SAI DO SISTEMA
        Me.Close()
        _01_00_00_00_MenuInicial.Close()
    End Sub

    ''' <summary>
    ''' Repeats the file menu's close item under the window menu, so both leave this window in the
    ''' same way.
    ''' </summary>
    Private Sub janelasInicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasInicioToolStripMenuItem.Click
        'VOLTA para o MENU INICIAL
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        'METODOLOGIA VIGENTE PARAMETROS FIXOS
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        ' A manual start position places the window at the location copied here, whether or not
        ' it is already loaded. The same pattern holds in every menu handler below.
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = DesktopLocation
        ' The location is assigned on every click. Choosing the item again while that window is
        ' open moves it back onto this window's current position.
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        'METODOLOGIA VIGENTE TRANSPOSIÇÃO 
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = DesktopLocation
        ' DesktopLocation on the right is this window's own position, read when the item is
        ' clicked. The opened window therefore follows wherever this window has been moved.
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        'METODOLOGIA VIGENTE PARAMETROS FEXIVEIS
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = DesktopLocation
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        'METODOLOGIA VIGENTE TRANSPOSICAO
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = DesktopLocation
        ' The open and predefined variants differ only in which form they target. The three steps
        ' are the same each time.
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
    End Sub

    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click
        'Produto 03
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = DesktopLocation
        ' The product windows follow the same order: the start position is set before the location
        ' and the Show call.
        Produto03.Show()
    End Sub

    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        'PROPOSTA USO INTERNO
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = DesktopLocation
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        'PROPOSTA EXPORTAÇÃO PCH
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = DesktopLocation
        ' Each proposal window is opened by its own default instance. Clicking the item twice
        ' reuses that one instance and does not open a second copy.
        _01_02_02_00_MetodologiaPropostaPCH.Show()
    End Sub

    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        'PROPOSTA TRANSPOSIÇÃO
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = DesktopLocation
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
    End Sub

    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        'AJUDA
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = DesktopLocation
        ' The user manual opens as an ordinary window, not a dialog, so the user can keep working
        ' in this window while reading it.
        ManualDoUsuario.Show()
    End Sub

    Private Sub Produto01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto01ToolStripMenuItem.Click
        ' PRODUTO 01
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = DesktopLocation
        Produto01.Show()
    End Sub

    Private Sub Produto02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto02ToolStripMenuItem.Click
        ' PRODUTO 02
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = DesktopLocation
        Produto02.Show()
    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        'Produto 04
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = DesktopLocation
        ' Like the other products, this window is placed at this window's position before it
        ' becomes visible.
        Produto04.Show()
    End Sub

    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        'AJUDA SOBRE
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = DesktopLocation
        ' The about window is also shown with Show rather than ShowDialog, so it does not block
        ' this window or its menus.
        SiCUA_SOBRE.Show()
    End Sub
End Class
