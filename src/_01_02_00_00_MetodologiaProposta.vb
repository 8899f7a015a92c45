''' <summary>
''' Acts as a navigation hub: its buttons and menu items open other forms of the application, each
''' placed at this form's current desktop position so the new window appears exactly where this one
''' sits. Workflow forms replace this window, because it hides itself after showing them, while help
''' and product forms open on top and leave it visible. Every close of this form runs the FormClosed
''' handler, which brings back the initial menu. The other forms are used through Visual Basic
''' default instances, so each visit reuses the same shared form object.
''' </summary>
Public Class _01_02_00_00_MetodologiaProposta

    ''' <summary>
    ''' Runs on every close, including the closes started by the menu items below, so the initial
    ''' menu reappears whenever this form goes away; hiding does not raise this event.
    ''' </summary>
    Private Sub _01_02_00_00_MetodologiaProposta_FormClosed(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        _01_00_00_00_MenuInicial.Show()
    End Sub
    ''' <summary>
    ''' Setting StartPosition to Manual must come before Show, otherwise Windows Forms applies its
    ''' own placement and ignores DesktopLocation. Hide, not Close, is used so FormClosed does not
    ''' fire and the initial menu stays hidden while the target form is in use.
    ''' </summary>
    Private Sub usoInternoButton_Click(sender As System.Object, e As System.EventArgs) Handles usoInternoButton.Click
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        ' Copies this form's position, so a form sitting at (120, 80) makes the target open at
        ' (120, 80), overlapping it exactly.
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Same placement-then-hide pattern as the internal-use button, aimed at a different
    ''' proposed-methodology form.
    ''' </summary>
    Private Sub PCHButton_Click(sender As System.Object, e As System.EventArgs) Handles PCHButton.Click
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_02_02_00_MetodologiaPropostaPCH.Show()
        Me.Hide()
    End Sub
    Private Sub transposicaoButton_Click(sender As System.Object, e As System.EventArgs) Handles transposicaoButton.Click
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
        Me.Hide()
    End Sub


    Private Sub arquivoFecharToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles arquivoFecharToolStripMenuItem.Click
        ' Close already raises FormClosed, which shows the initial menu, so the Show call that
        ' follows acts on a form that is already visible.
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub arquivoSairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles arquivoSairToolStripMenuItem.Click
        ' Close raises FormClosed first, which shows the initial menu, and the next line then
        ' closes it, so both windows end up closed.
        Me.Close()
        _01_00_00_00_MenuInicial.Close()
    End Sub

    Private Sub janelasInicioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasInicioToolStripMenuItem.Click
        ' Behaves exactly like the File, Close item: the form closes and the initial menu returns.
        Me.Close()
        _01_00_00_00_MenuInicial.Show()
    End Sub
    ''' <summary>
    ''' The current-methodology forms reached from this menu follow the same pattern: manual
    ''' placement at this form's position, then this form hides.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoInternoToolStripMenuItem.Click
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_01_01_01_MetodologiaVigenteFechadoUsoInterno.Show()
        Me.Hide()
    End Sub
    Private Sub janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPredefinidosUsoExternoToolStripMenuItem.Click
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_01_01_02_MetodologiaVigenteFechadoTransposicao.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Personalized-parameter variant; the target form differs from the predefined-parameter items
    ''' above only in which default instance is shown.
    ''' </summary>
    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoInternoToolStripMenuItem.Click
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.StartPosition = FormStartPosition.Manual
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_01_02_01_MetodologiaVigenteAbertoUsoInterno.Show()
        Me.Hide()
    End Sub


    Private Sub janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasMetodologiaVigenteParametrosPersonalizadosUsoExternoToolStripMenuItem.Click
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.StartPosition = FormStartPosition.Manual
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_01_02_02_MetodologiaVigenteAbertoTransposicao.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Duplicates the internal-use button handler, so the menu and the button reach the same shared
    ''' form instance.
    ''' </summary>
    Private Sub janelasNovaMetodologiaUsoInternoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasNovaMetodologiaUsoInternoToolStripMenuItem.Click
        _01_02_01_00_MetodologiaPropostaUsoInterno.StartPosition = FormStartPosition.Manual
        _01_02_01_00_MetodologiaPropostaUsoInterno.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_02_01_00_MetodologiaPropostaUsoInterno.Show()
        Me.Hide()
    End Sub

    Private Sub janelasNovaMetodologiaPCHToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasNovaMetodologiaPCHToolStripMenuItem.Click
        _01_02_02_00_MetodologiaPropostaPCH.StartPosition = FormStartPosition.Manual
        _01_02_02_00_MetodologiaPropostaPCH.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_02_02_00_MetodologiaPropostaPCH.Show()
        Me.Hide()
    End Sub


    Private Sub janelasNovaMetodologiaTransposiçãoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasNovaMetodologiaTransposiçãoToolStripMenuItem.Click
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.StartPosition = FormStartPosition.Manual
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_02_03_00_MetodologiaPropostaAlocacaoExterna.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Leaves the methodology screens for the basin form, placed and shown the same way before this
    ''' form hides.
    ''' </summary>
    Private Sub janelasOutrasBaciasParanaíbaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles janelasOutrasBaciasParanaíbaToolStripMenuItem.Click
        _01_03_01__00_BaciaDoParanaiba.StartPosition = FormStartPosition.Manual
        _01_03_01__00_BaciaDoParanaiba.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        _01_03_01__00_BaciaDoParanaiba.Show()
        Me.Hide()
    End Sub

    Private Sub ajudaManualDoUsuárioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ajudaManualDoUsuárioToolStripMenuItem.Click
        ' Help forms skip the Hide step, so this form stays visible behind them and FormClosed is
        ' not triggered.
        ManualDoUsuario.StartPosition = FormStartPosition.Manual
        ManualDoUsuario.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        ManualDoUsuario.Show()
    End Sub

    ''' <summary>
    ''' Each product form gets the same manual placement as the help form; calling Show on an
    ''' already open instance only brings it forward again rather than creating a second window.
    ''' </summary>
    Private Sub Produto01ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto01ToolStripMenuItem.Click
        Produto01.StartPosition = FormStartPosition.Manual
        Produto01.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        Produto01.Show()
    End Sub


    Private Sub Produto02ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto02ToolStripMenuItem.Click
        Produto02.StartPosition = FormStartPosition.Manual
        Produto02.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        Produto02.Show()
    End Sub


    ''' <summary>
    ''' The about form is positioned on top of this window and leaves it open.
    ''' </summary>
    Private Sub ajudaSobreSiCUAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ajudaSobreSiCUAToolStripMenuItem.Click
        SiCUA_SOBRE.StartPosition = FormStartPosition.Manual
        SiCUA_SOBRE.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        SiCUA_SOBRE.Show()
    End Sub

  
    ''' <summary>
    ''' Opens the third product form at this window's position without hiding this one.
    ''' </summary>
    Private Sub Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto03SimulaçãoEAvaliaçãoDosImpactosToolStripMenuItem.Click
        Produto03.StartPosition = FormStartPosition.Manual
        Produto03.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        Produto03.Show()
    End Sub

    ''' <summary>
    ''' Last product entry; like the others it leaves this form on screen.
    ''' </summary>
    Private Sub Produto04SimuladorDaCobrançaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Produto04SimuladorDaCobrançaToolStripMenuItem.Click
        Produto04.StartPosition = FormStartPosition.Manual
        Produto04.DesktopLocation = New Drawing.Point(Me.DesktopLocation.X, Me.DesktopLocation.Y)
        Produto04.Show()
    End Sub
End Class
