Partial Public Class _01_03_01__00_BaciaDoParanaiba
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing this window brings the start menu back, since the windows that open it hide
    ''' themselves.
    ''' </summary>
    Private Sub _01_03_01__00_BaciaDoParanaiba_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        _01_00_00_00_MenuInicial.Show()
    End Sub

    ''' <summary>
    ''' A user type enables CALCULAR, the volume and DBO boxes, Classe, Ano Base and exactly its
    ''' sector's inputs; "Selecione" disables them again.
    ''' </summary>
    Private Sub cmbx_TipoUsuario_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbx_TipoUsuario.SelectedIndexChanged
        Dim tipo As String = cmbx_TipoUsuario.SelectedItem
        Dim escolhido As Boolean = tipo <> "Selecione"

        btt_Calcular.Enabled = escolhido
        volumeAnualDeCaptacaoOutorgadoTextBox.Enabled = escolhido
        volumeAnualDeCaptacaoMedidoTextBox.Enabled = escolhido
        cargaAnualDeDBOTextBox.Enabled = escolhido
        cmbx_ClasseCorpoHidrico.Enabled = escolhido
        anoBaseDeProgressaoComboBox.Enabled = escolhido

        reservatorioPanel.Enabled = tipo = "Aquicultura" Or tipo = "Dessedentação Animal" Or tipo = "Irrigação"
        industriaEMineracaoPanel.Enabled = tipo = "Indústria" Or tipo = "Mineração"
        indiceDeReutilizacaoComboBox.Enabled = industriaEMineracaoPanel.Enabled
        indiceDeAguaDeReusoComboBox.Enabled = industriaEMineracaoPanel.Enabled
        indiceDePerdasPanel.Enabled = tipo = "Saneamento"
        intervaloIndiceDePerdasComboBox.Enabled = indiceDePerdasPanel.Enabled

        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
        lbl_ValorCobradoTotal.Text = "R$ 0,00"
    End Sub

    ''' <summary>
    ''' Classe sets the class coefficient with the figures of the methodology in force. That
    ''' methodology has no Classe Especial: 1 leaves the product unchanged.
    ''' </summary>
    Private Sub cmbx_ClasseCorpoHidrico_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbx_ClasseCorpoHidrico.SelectedIndexChanged
        Select Case cmbx_ClasseCorpoHidrico.SelectedItem
            Case "Especial" : CoeficienteClasseDeCaptacao = 1
            Case "Classe I" : CoeficienteClasseDeCaptacao = 1.1D
            Case "Classe II" : CoeficienteClasseDeCaptacao = 1
            Case "Classe III" : CoeficienteClasseDeCaptacao = 0.9D
            Case "Classe IV" : CoeficienteClasseDeCaptacao = 0.8D
        End Select
    End Sub

    ' The first commit gives no figure for any loss-index interval or reuse range: each choice
    ' sets 1, which leaves the product unchanged.
    Private Sub intervaloIndiceDePerdasComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles intervaloIndiceDePerdasComboBox.SelectedIndexChanged
        coeficienteSaneamento = 1
    End Sub

    Private Sub indiceDeReutilizacaoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles indiceDeReutilizacaoComboBox.SelectedIndexChanged
        indiceDeReutilizacao = 1
    End Sub

    Private Sub indiceDeAguaDeReusoComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles indiceDeAguaDeReusoComboBox.SelectedIndexChanged
        indiceDeReusoDaAgua = 1
    End Sub
End Class
