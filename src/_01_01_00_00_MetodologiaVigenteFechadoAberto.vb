''' <summary>
''' Lets the user leave this choice window for one of several other windows, either through its two
''' buttons or through its menus. Every navigation handler sets the target form's StartPosition to
''' Manual, copies this form's DesktopLocation onto it, shows it and hides this form, so the new
''' window appears in the same place. The help and product entries open their windows the same way
''' but leave this form visible. Closing this form by any route goes through FormClosed, which
''' brings the initial menu back, so the menu handlers depend on that event running when they call
''' Me.Close.
''' </summary>
Public Class _01_01_00_00_MetodologiaVigenteFechadoAberto

    ''' <summary>
    ''' Runs however this form is closed, including from the Close, Exit and Start menu handlers
    ''' below, so the initial menu is shown again on every closing path.
    ''' </summary>
    Private Sub _01_01_00_00_MetodologiaVigenteFechadoAberto_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' INICIAR A JANELA DO MENU APÓS FECHAR ESTA
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub btt_ParametrosPredefinidos_Click(sender As Object, e As EventArgs) Handles btt_ParametrosPredefinidos.Click
        ' Manual is needed so the DesktopLocation assigned next is kept instead of being replaced
        ' by automatic placement when the form first appears.
        _01_01_01_00_MetodologiaVigenteFechadoInternoExterno.StartPosition = FormStartPosition.Manual
        ' Copies this window's top-left desktop coordinates, so if this form sits at (200, 150)
        ' the next window also opens at (200, 150).
        _01_01_01_00_MetodologiaVigenteFechadoInternoExterno.DesktopLocation = DesktopLocation
        ' The form is referenced by its class name, which in Visual Basic uses the project's
        ' default instance. This form is then hidden rather than closed, so FormClosed does not
        ' fire and the initial menu stays hidden while the user works in the next window.
        _01_01_01_00_MetodologiaVigenteFechadoInternoExterno.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub btt_DefinirOsParametros_Click(sender As Object, e As EventArgs) Handles btt_DefinirOsParametros.Click
        ' Same steps as the predefined-parameters button, but the target is the open-parameters
        ' window.
        _01_01_02_00_MetodologiaVigenteAbertoInternoExterno.StartPosition = FormStartPosition.Manual
        _01_01_02_00_MetodologiaVigenteAbertoInternoExterno.DesktopLocation = DesktopLocation
        _01_01_02_00_MetodologiaVigenteAbertoInternoExterno.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub arquivoFecharToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoFecharToolStripMenuItem.Click
        ' Closing raises FormClosed, which already shows the initial menu, so the Show on the next
        ' line only repeats it on a visible form.
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub arquivoSairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoSairToolStripMenuItem.Click
        ' Close comes first, so FormClosed shows the initial menu before the next line closes it,
        ' and both windows end up closed.
        Me.Close()
        _01_00_00_00_MenuInicial.Close()
    End Sub

    Private Sub janelasInicioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasInicioToolStripMenuItem.Click
        ' Behaves the same as the Close menu entry: FormClosed shows the menu, and the next line
        ' shows it again.
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        ' This and the following window-menu handlers go straight to an inner window and skip the
        ' intermediate choice forms, using the same position-copy-show-hide steps.
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = DesktopLocation
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = DesktopLocation
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = DesktopLocation
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = DesktopLocation
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        ' Switches to the proposed-methodology windows, a separate branch from the
        ' current-methodology forms above.
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = DesktopLocation
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = DesktopLocation
        _01_02_02_00_MetodologiaPropostaPCH.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = DesktopLocation
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        ' Opens the Paranaíba basin window through the same placement pattern before this form is
        ' hidden.
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = DesktopLocation
        _01_03_01__00_BaciaDoParanaiba.Show()
        'ESCONDER ESTA JANELA
        Me.Hide()
    End Sub

    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        ' Help and product windows take this form's position, but this form is not hidden, so both
        ' stay on screen with the new window on top.
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = DesktopLocation
        ManualDoUsuario.Show()
    End Sub

    Private Sub Produto01ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto01ToolStripMenuItem.Click
        ' Each click calls Show on the same default instance of the product window, so a window
        ' that is already open is reused instead of being duplicated.
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = DesktopLocation
        Produto01.Show()
    End Sub
    Private Sub Produto02ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto02ToolStripMenuItem.Click
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = DesktopLocation
        Produto02.Show()
    End Sub

    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        ' The about window follows the same pattern as the other help entries and leaves this form
        ' visible.
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = DesktopLocation
        SiCUA_SOBRE.Show()
    End Sub

    Private Sub Produto03SimulaçãoeAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto03SimulaçãoeAvaliaçãoDosImpactosToolStripMenuItem.Click
        ' Same reuse of the default instance as the other product entries: the window opens where
        ' this form is and this form stays visible.
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = DesktopLocation
        Produto03.Show()
    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        ' Last product entry. Like the others it leaves this form shown, so closing it later
        ' returns the user here rather than to the initial menu.
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = DesktopLocation
        Produto04.Show()
    End Sub
End Class
