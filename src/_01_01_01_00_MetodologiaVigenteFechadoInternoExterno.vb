''' <summary>
''' Acts as a navigation hub that swaps itself for one of several other forms, all reached through
''' Visual Basic default form instances, so each target is one shared object that keeps its state
''' between visits. Every navigation handler follows the same order: set the target's StartPosition
''' to Manual, copy this form's DesktopLocation onto it, show it, then hide this form so the new
''' window seems to replace it in place. The help and product entries open their form at the same
''' spot but leave this form visible. Closing this form by any route raises FormClosed, which brings
''' the initial menu back.
''' </summary>
Public Class _01_01_01_00_MetodologiaVigenteFechadoInternoExterno

    ''' <summary>
    ''' Runs on every close path, including the Close calls in the menu handlers below, so the
    ''' initial menu is always shown when this form closes; hiding through Me.Hide does not raise
    ''' this event.
    ''' </summary>
    Private Sub _01_01_01_00_MetodologiaVigenteFechadoInternoExterno_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub btt_UsoInterno_Click(sender As Object, e As EventArgs) Handles btt_UsoInterno.Click
        '' Fechado - Interno
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        ' Puts the target exactly over this window; for example, if this form's top-left corner is
        ' at (200, 150), the target also opens with its top-left corner at (200, 150).
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
        ' Hiding rather than closing keeps this form's instance and its state alive for a later
        ' Show, and avoids raising FormClosed, which would bring back the initial menu.
        Me.Hide()
    End Sub

    Private Sub btt_Transposicao_Click(sender As Object, e As EventArgs) Handles btt_Transposicao.Click
        '' Fechado - Transposição
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
        Me.Hide()
    End Sub

    Private Sub arquivoFecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoFecharToolStripMenuItem.Click
        ' Close raises FormClosed synchronously, which already shows the menu before the next line
        ' runs, so the menu ends up shown either way.
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub arquivoSairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoSairToolStripMenuItem.Click
        ' Order matters: closing this form first raises FormClosed, which shows the menu, and only
        ' then is the menu closed, so it does not stay open.
        Me.Close() : _01_00_00_00_MenuInicial.Close()
    End Sub

    Private Sub janelasInicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasInicioToolStripMenuItem.Click
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        '' Fechado - Interno
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
        Me.Hide()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        '' Fechado - Transposição
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
        Me.Hide()

    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        ' The remaining Janelas entries reach forms that have no button on this form, but they use
        ' the same Manual placement, Show and Hide steps.
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
        Me.Hide()
    End Sub

    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = Me.DesktopLocation
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = Me.DesktopLocation
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = Me.DesktopLocation
        _01_02_02_00_MetodologiaPropostaPCH.Show()
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = Me.DesktopLocation
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
        Me.Hide()
    End Sub

    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        ' Same placement pattern; this form is hidden, so the only way back to it from here is
        ' through whatever the target form shows.
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = Me.DesktopLocation
        _01_03_01__00_BaciaDoParanaiba.Show()
        Me.Hide()
    End Sub

    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        ' Help and product windows open over this form without hiding it, so both stay visible;
        ' clicking again reuses the same default instance and moves it back to this form's current
        ' location.
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = Me.DesktopLocation
        ManualDoUsuario.Show()
    End Sub

    Private Sub Produto01ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto01ToolStripMenuItem.Click
        ' No Hide follows, so closing this product window leaves this form open and does not raise
        ' its FormClosed.
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = Me.DesktopLocation
        Produto01.Show()
    End Sub

    Private Sub Produto02ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto02ToolStripMenuItem.Click
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = Me.DesktopLocation
        Produto02.Show()
    End Sub

    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        ' Uses the same placement as the help and product entries and leaves this form visible
        ' behind it.
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = Me.DesktopLocation
        SiCUA_SOBRE.Show()
    End Sub

    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = Me.DesktopLocation
        Produto03.Show()
    End Sub

    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        ' Last of the side windows; like the others it is opened at this form's position and this
        ' form stays shown.
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = Me.DesktopLocation
        Produto04.Show()
    End Sub


End Class
