''' <summary>
''' Start window for the methodology of other basins. Every window it opens is reached through its
''' Visual Basic default instance (the class name used as an object), so each is created once and
''' reused, and a hidden one comes back with the state it had.
''' </summary>
Public Class _01_03_00_00_MetologiaDeOutrasBacias


    ''' <summary>
    ''' Runs on every way this window closes: the title-bar button, Fechar, Início and Sair. Each of
    ''' these therefore shows the main menu again.
    ''' </summary>
    Private Sub _01_03_00_00_MetologiaDeOutrasBacias_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        _01_00_00_00_MenuInicial.Show()
    End Sub

    '' BOTOTES 
    Private Sub btt_ParametrosPredefinidos_Click(sender As Object, e As EventArgs) Handles btt_ParametrosPredefinidos.Click
        '' Ativa a janela de classe "_01_03_01__00_BaciaDoParanaiba" e desativa a janela classe "_01_03_00_00_MetologiaDeOutrasBacias"
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        ' Placement is set on every call, so it is applied again even when the default instance
        ' has been shown before.
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation
        _01_03_01__00_BaciaDoParanaiba.Show()
        ' Hidden, not closed, so FormClosed does not fire and the main menu is not shown; this
        ' window keeps its state for a later Show.
        Me.Hide()


    End Sub


    '' MENUS
    Private Sub arquivoFecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoFecharToolStripMenuItem.Click
        '' Fechar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_00_00_00_MenuInicial".
        Me.Close()
        ' Me.Close() has already run FormClosed, which showed the main menu, so this call finds it
        ' visible.
        _01_00_00_00_MenuInicial.Show()


    End Sub


    Private Sub arquivoSairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoSairToolStripMenuItem.Click
        '' Fechar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e fechar janela de classe "_01_00_00_00_MenuInicial".
        Me.Close()
        ' Order matters here. Closing this window first runs FormClosed, which shows the main
        ' menu, and only then is the menu closed, so both end up closed.
        _01_00_00_00_MenuInicial.Close()

    End Sub

    Private Sub janelasInicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasInicioToolStripMenuItem.Click
        '' Fechar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_00_00_00_MenuInicial".
        Me.Close()
        ' As with Fechar, Me.Close() has already shown the main menu through FormClosed.
        _01_00_00_00_MenuInicial.Show()


    End Sub


    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_01_01_01_MetodologiaVigenteFechadoUsoInterno".
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
        ' Same pattern as the button: this window is only hidden, so the main menu stays as it
        ' was.
        Me.Hide()

    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_01_01_02_MetodologiaVigenteFechadoTransposicao".
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
        Me.Hide()

    End Sub


    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_01_02_01_MetodologiaVigenteAbertoUsoInterno".
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
        Me.Hide()


    End Sub


    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_01_02_02_MetodologiaVigenteAbertoTransposicao".
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
        Me.Hide()

    End Sub

    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_02_01_00_MetodologiaPropostaUsoInterno".
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
        Me.Hide()

    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_02_02_00_MetodologiaPropostaPCH".
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = Me.DesktopLocation
        _01_02_02_00_MetodologiaPropostaPCH.Show()
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_02_03_00_MetodologiaPropostaAlocacaoExterna".
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = Me.DesktopLocation
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
        Me.Hide()

    End Sub


    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        '' Ocultar janela ativa "_01_03_00_00_MetologiaDeOutrasBacias" e ativar janela de classe "_01_03_01__00_BaciaDoParanaiba".
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation
        ' Opens the same default instance as the button, so both paths lead to one shared window.
        _01_03_01__00_BaciaDoParanaiba.Show()
        Me.Hide()
    End Sub


    '' MENU AJUDA 
    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        '' Acessar o Manual do Usuário. Respectiva Janela de classe: "ManualDoUsuario"
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = Me.DesktopLocation
        ' Help windows open beside this one. This window is not hidden, so closing them leaves it
        ' where it was.
        ManualDoUsuario.Show()

    End Sub
    Private Sub Produto01ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto01ToolStripMenuItem.Click
        '' Acessar o Produto 1 dos contratos. Respectiva Janela de classe: "Produto01"
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = Me.DesktopLocation
        Produto01.Show()
    End Sub
    Private Sub Produto02ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto02ToolStripMenuItem.Click
        '' Acessar o Produto 2 dos contratos. Respectiva Janela de classe: "Produto02"
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = Me.DesktopLocation
        Produto02.Show()
    End Sub


    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        '' Acessar o Sobre o SiCUA - BHSF. Respectiva Janela de classe: "SiCUA_SOBRE"
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = Me.DesktopLocation
        SiCUA_SOBRE.Show()
    End Sub

    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click
        '' Acessar o Produto 3 dos contratos. Respectiva Janela de classe: "Produto03"
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = Me.DesktopLocation
        Produto03.Show()
    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        '' Acessar o Produto 4 dos contratos. Respectiva Janela de classe: "Produto04"
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = Me.DesktopLocation
        Produto04.Show()
    End Sub
End Class
