''' <summary>
''' Opens the program's other windows from a start menu, placing each one at this menu's current
''' top-left corner on the desktop. Each window is reached through its Visual Basic default form
''' instance (the form's class name), so repeated clicks reuse the same window while it stays open.
''' The three buttons show a window and then hide the menu. The menu-strip items open their window
''' on top and leave the menu visible. The Exit item closes the menu.
''' </summary>
Public Class _01_00_00_00_MenuInicial

    ''' <summary>
    ''' Shows the window for the current methodology and swaps it for the menu.
    ''' </summary>
    Private Sub btt_MetodologiaVigente_Click(sender As Object, e As EventArgs) Handles btt_MetodologiaVigente.Click
        ' A manual start position opens the window at the DesktopLocation copied from this
        ' menu's top-left corner, which keeps the windows lined up.
        _01_01_00_00_MetodologiaVigenteFechadoAberto.StartPosition = FormStartPosition.Manual
        _01_01_00_00_MetodologiaVigenteFechadoAberto.DesktopLocation = Me.DesktopLocation

        ' The location is set before Show so the window first appears already aligned. If the
        ' window is still open from an earlier click, the assignment above moves it back to the
        ' menu's corner. For example, with the menu at (120, 80), the window's top-left lands at
        ' (120, 80).
        _01_01_00_00_MetodologiaVigenteFechadoAberto.Show()
        ' The menu is hidden rather than closed, so this form and its DesktopLocation stay
        ' available. Hiding after Show means one window is visible throughout.
        Me.Hide()
    End Sub

    Private Sub btt_NovaMetodologia_Click(sender As Object, e As EventArgs) Handles btt_NovaMetodologia.Click
        ' The same placement pattern is used here for the proposed-methodology window. That window
        ' then replaces the menu on screen.
        _01_02_00_00_MetodologiaProposta.StartPosition = FormStartPosition.Manual
        _01_02_00_00_MetodologiaProposta.DesktopLocation = Me.DesktopLocation

        _01_02_00_00_MetodologiaProposta.Show()
        Me.Hide()
    End Sub

    Private Sub btt_MetodologiaDeOutrasBacias_Click(sender As Object, e As EventArgs) Handles btt_MetodologiaDeOutrasBacias.Click
        ' Same pattern for the other-basins window, which also replaces the menu on screen.
        _01_03_00_00_MetologiaDeOutrasBacias.StartPosition = FormStartPosition.Manual
        _01_03_00_00_MetologiaDeOutrasBacias.DesktopLocation = Me.DesktopLocation

        _01_03_00_00_MetologiaDeOutrasBacias.Show()
        Me.Hide()
    End Sub

    Private Sub arquivoSairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles arquivoSairToolStripMenuItem.Click
        ' Close, unlike the Hide calls in the button handlers, ends this menu form rather than
        ' only making it invisible.
        Me.Close()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        ' Unlike the buttons, each menu-strip handler below skips Me.Hide. The chosen window opens
        ' over the menu at the same corner and covers it, while the menu stays visible behind.
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()

    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        ' Current methodology with predefined parameters opened from the external-use item, which
        ' shows the form named for transposition.
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        ' Personalized-parameter variant for internal use. Placement and visibility follow the
        ' predefined variants above.
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
    End Sub

    ''' <summary>
    ''' The three proposed-methodology items each open a separate sub-window directly, bypassing the
    ''' window shown by the Nova Metodologia button.
    ''' </summary>
    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = Me.DesktopLocation
        _01_02_02_00_MetodologiaPropostaPCH.Show()
    End Sub

    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        ' The Transposição menu item opens the form named for external allocation.
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = Me.DesktopLocation
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
    End Sub

    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        ' The form class name contains a double underscore, and references must match it exactly.
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation
        _01_03_01__00_BaciaDoParanaiba.Show()
    End Sub

    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        ' The help, product and about windows below use the same corner placement without hiding
        ' the menu. The user can keep several of them open at once, each stacked at the same
        ' position.
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = Me.DesktopLocation
        ManualDoUsuario.Show()
    End Sub

    Private Sub Produto01ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto01ToolStripMenuItem.Click
        ' Each product item opens its own window, and Produto01 to Produto04 follow one identical
        ' pattern.
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = Me.DesktopLocation
        Produto01.Show()
    End Sub

    Private Sub Produto02ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto02ToolStripMenuItem.Click
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = Me.DesktopLocation
        Produto02.Show()
    End Sub

    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        ' The about window is shown modelessly with Show, not ShowDialog, so the menu stays usable
        ' while it is open.
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = Me.DesktopLocation
        SiCUA_SOBRE.Show()
    End Sub

    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = Me.DesktopLocation
        Produto03.Show()
    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        ' Last product window, placed the same way. The menu remains visible behind it.
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = Me.DesktopLocation
        Produto04.Show()
    End Sub
End Class
