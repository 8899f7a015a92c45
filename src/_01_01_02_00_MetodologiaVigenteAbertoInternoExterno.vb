''' <summary>
''' Navigation window whose menu items and two buttons switch the user to other screens of the
''' program. Each target form is used through its Visual Basic default instance, placed at this
''' window's desktop location and shown. For the methodology and basin screens, this window then
''' hides itself. Help and product windows open beside it without hiding it. Closing this window by
''' any route raises FormClosed, which brings the initial menu back, so the menu is the return
''' point.
''' </summary>
Public Class _01_01_02_00_MetodologiaVigenteAbertoInternoExterno


    ' INÍCIO >>> MENUS *************************************************************************************************************************************************************
    Private Sub _01_01_02_00_MetodologiaVigenteAbertoInternoExterno_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed

        ' This handler runs on every close, including the Close calls in the menu handlers below,
        ' so they reach the initial menu through here as well.
        _01_00_00_00_MenuInicial.Show()

    End Sub

    ''' <summary>
    ''' Opens the custom-parameter internal-use screen in place of this one.
    ''' </summary>
    Private Sub btt_UsoInternoNM_Click(sender As Object, e As EventArgs) Handles btt_UsoInternoNM.Click

        ' With StartPosition set to Manual before Show, WinForms keeps the DesktopLocation
        ' assigned next instead of choosing its own, so the new window covers exactly where this
        ' one was.
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = Me.DesktopLocation

        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
        ' Hide rather than Close keeps this default instance alive and does not raise FormClosed,
        ' so the initial menu does not pop up during the switch.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Same swap as the internal-use button, targeting the custom-parameter transposition screen.
    ''' </summary>
    Private Sub btt_TransposicaoNM_Click(sender As Object, e As EventArgs) Handles btt_TransposicaoNM.Click

        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation

        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
        Me.Hide()

    End Sub

    Private Sub arquivoFecharToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoFecharToolStripMenuItem.Click

        ' Close raises FormClosed, which already shows the initial menu, and the Show call below
        ' then runs on an already visible menu.
        Me.Close()
        _01_00_00_00_MenuInicial.Show()

    End Sub

    ''' <summary>
    ''' Differs from the other close handlers by closing the initial menu too.
    ''' </summary>
    Private Sub arquivoSairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoSairToolStripMenuItem.Click

        ' Closing this window first shows the initial menu through FormClosed, and only then does
        ' the next line close it.
        Me.Close()
        _01_00_00_00_MenuInicial.Close()

    End Sub

    ''' <summary>
    ''' Behaves the same as the close item under the file menu.
    ''' </summary>
    Private Sub janelasInicioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasInicioToolStripMenuItem.Click

        Me.Close()
        _01_00_00_00_MenuInicial.Show()

    End Sub

    ''' <summary>
    ''' Menu counterpart for the predefined-parameter internal-use screen, using the same manual
    ''' placement and hide sequence as the buttons.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click

        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = Me.DesktopLocation

        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Opens the predefined-parameter transposition screen, although this menu item is named for
    ''' external use.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click

        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation

        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Reaches the same screen and performs the same steps as the internal-use button.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click

        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = Me.DesktopLocation

        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Reaches the same screen and performs the same steps as the transposition button.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click

        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation

        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Proposed-methodology screens follow the same place, show and hide pattern.
    ''' </summary>
    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click

        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = Me.DesktopLocation

        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
        Me.Hide()

    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click

        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = Me.DesktopLocation

        _01_02_02_00_MetodologiaPropostaPCH.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Opens the external-allocation proposal screen from the transposition menu item.
    ''' </summary>
    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click

        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = Me.DesktopLocation

        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Switches to the other-basin screen, again hiding this window.
    ''' </summary>
    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click

        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation

        _01_03_01__00_BaciaDoParanaiba.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Help window opens at this window's position but leaves this window visible, so both stay on
    ''' screen and the user can return without going through the menu.
    ''' </summary>
    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click

        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = Me.DesktopLocation

        ManualDoUsuario.Show()

    End Sub

    ''' <summary>
    ''' Product windows share the help pattern of placing without hiding.
    ''' </summary>
    Private Sub Produto01ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto01ToolStripMenuItem.Click

        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = Me.DesktopLocation

        Produto01.Show()


    End Sub

    Private Sub Produto02ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto02ToolStripMenuItem.Click

        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = Me.DesktopLocation

        Produto02.Show()

    End Sub

    ''' <summary>
    ''' The about window is placed over this one and neither window is hidden.
    ''' </summary>
    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click

        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = Me.DesktopLocation

        SiCUA_SOBRE.Show()

    End Sub

    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click

        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = Me.DesktopLocation

        Produto03.Show()

    End Sub

    ''' <summary>
    ''' Last product window, opened with the same placement and with this window left visible.
    ''' </summary>
    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click

        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = Me.DesktopLocation

        Produto04.Show()

    End Sub

End Class
