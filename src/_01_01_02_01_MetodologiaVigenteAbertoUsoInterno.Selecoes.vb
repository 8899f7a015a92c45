' Drives the selection stage of a charge form: the user type unlocks the water-body class combo,
' and the class choice clears every input and result, then enables the fields that fit the user
' type. Irrigation users get capture volume, consumption coefficient, multiplier T and the capture
' and consumption prices, while the other user types get only the capture and discharge volumes.
' Each class change also disables and hides the report button and menu item, and sets the form
' field CoeficienteDeCaptacaoPorClasse from the chosen class. Closing the form brings the initial
' menu form back.
Partial Public Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the menu form's default instance, so the menu reappears whenever this form closes,
    ''' however the close was started.
    ''' </summary>
    Private Sub _01_01_02_01_MetodologiaVigenteAbertoUsoInterno_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed

        _01_00_00_00_MenuInicial.Show()
    End Sub


    ''' <summary>
    ''' Both branches put the class text back to "Selecione". They differ only in whether the class
    ''' combo can be used, so the class list stays locked while the user type is still the
    ''' placeholder.
    ''' </summary>
    Private Sub cmbx_TipoUsuario_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbx_TipoUsuario.SelectedIndexChanged


        Dim cmbx_TipoUsuario1 As Object = cmbx_TipoUsuario


        If cmbx_TipoUsuario.SelectedItem.Equals("Selecione") Then

            cmbx_ClasseCorpoHidrico.Enabled = False
            cmbx_ClasseCorpoHidrico.Text = "Selecione"

        Else

            cmbx_ClasseCorpoHidrico.Enabled = True
            cmbx_ClasseCorpoHidrico.Text = "Selecione"

        End If


    End Sub

    Private Sub cmbx_ClasseCorpoHidrico_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbx_ClasseCorpoHidrico.SelectedIndexChanged

        Dim cmbx_ClasseCorpoHidrico1 As Object = cmbx_ClasseCorpoHidrico

        ' The "Selecione" placeholder returns the form to its starting state: every input is
        ' disabled and emptied, all amounts read "R$ 0,00" and Calcular cannot be pressed.
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Selecione") Then

            txt_VolumeAnualCaptacao.Enabled = False
            txt_VolumeAnualLancado.Enabled = False

            rdbtt_CargaAnualDeDBO.Enabled = False
            rdbtt_ConcentracaoDeDBO.Enabled = False
            rdbtt_CargaAnualDeDBO.Checked = False
            rdbtt_ConcentracaoDeDBO.Checked = False

            txt_CargaAnualDBO.Enabled = False
            txt_ConcentracaoDBO.Enabled = False

            txt_CoeficienteMultiplicadorT.Enabled = False
            txt_CoeficienteDeConsumoIrrigacao.Enabled = False
            txt_CoeficienteDeLancamento.Enabled = False

            txt_PrecoPublicoUnitarioCaptacao.Enabled = False
            txt_PrecoPublicoUnitarioConsumo.Enabled = False
            txt_PrecoPublicoUnitarioLancamento.Enabled = False


            txt_VolumeAnualCaptacao.Text = ""
            txt_VolumeAnualConsumo.Text = ""
            txt_VolumeAnualLancado.Text = ""
            txt_CargaAnualDBO.Text = ""
            txt_ConcentracaoDBO.Text = ""
            txt_CoeficienteDeConsumoIrrigacao.Text = ""
            txt_CoeficienteDeLancamento.Text = ""
            txt_CoeficienteMultiplicadorT.Text = ""
            txt_PrecoPublicoUnitarioCaptacao.Text = ""
            txt_PrecoPublicoUnitarioConsumo.Text = ""
            txt_PrecoPublicoUnitarioLancamento.Text = ""

            lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
            lbl_ValorCobradoConsumo.Text = "R$ 0,00"
            lbl_ValorCobradoLancamento.Text = "R$ 0,00"
            lbl_ValorCobradoTotal.Text = "R$ 0,00"
            btt_Calcular.Enabled = False

            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Else

            ' A real class enables Calcular but withdraws both report options, so a class change
            ' always removes any report option that was available before.
            btt_Calcular.Enabled = True
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False


            ' This reads the user-type combo, so the enabled field set depends on both selections.
            ' For example, "Irrigação" with "Classe II" enables capture volume, consumption
            ' coefficient, multiplier T and the capture and consumption prices, and leaves the
            ' discharge inputs disabled.
            If cmbx_TipoUsuario.SelectedItem.Equals("Irrigação") Then

                txt_VolumeAnualCaptacao.Enabled = True
                txt_VolumeAnualLancado.Enabled = False

                ' The DBO radio buttons and their text boxes are disabled and unchecked in every
                ' branch of this handler.
                rdbtt_CargaAnualDeDBO.Enabled = False
                rdbtt_ConcentracaoDeDBO.Enabled = False
                rdbtt_CargaAnualDeDBO.Checked = False
                rdbtt_ConcentracaoDeDBO.Checked = False

                txt_CargaAnualDBO.Enabled = False
                txt_ConcentracaoDBO.Enabled = False

                txt_CoeficienteDeConsumoIrrigacao.Enabled = True
                txt_CoeficienteMultiplicadorT.Enabled = True
                txt_PrecoPublicoUnitarioCaptacao.Enabled = True
                txt_PrecoPublicoUnitarioConsumo.Enabled = True

                txt_PrecoPublicoUnitarioLancamento.Enabled = False

                txt_CoeficienteDeLancamento.Enabled = False
                txt_VolumeAnualCaptacao.Text = ""
                txt_VolumeAnualConsumo.Text = ""
                txt_VolumeAnualLancado.Text = ""
                txt_CargaAnualDBO.Text = ""
                txt_ConcentracaoDBO.Text = ""
                txt_CoeficienteDeConsumoIrrigacao.Text = ""
                txt_CoeficienteDeLancamento.Text = ""
                txt_CoeficienteMultiplicadorT.Text = ""
                txt_PrecoPublicoUnitarioCaptacao.Text = ""
                txt_PrecoPublicoUnitarioConsumo.Text = ""
                txt_PrecoPublicoUnitarioLancamento.Text = ""



                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                ' Irrigation has no discharge amount here, so this label shows text instead of a
                ' currency value, unlike the other branches.
                lbl_ValorCobradoLancamento.Text = "Sem lançamento"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"

            Else

                ' Non-irrigation types enable only the two volume fields. Coefficients, unit
                ' prices and DBO inputs all stay disabled.
                txt_VolumeAnualCaptacao.Enabled = True
                txt_VolumeAnualLancado.Enabled = True

                rdbtt_CargaAnualDeDBO.Enabled = False
                rdbtt_ConcentracaoDeDBO.Enabled = False
                rdbtt_CargaAnualDeDBO.Checked = False
                rdbtt_ConcentracaoDeDBO.Checked = False

                txt_CargaAnualDBO.Enabled = False
                txt_ConcentracaoDBO.Enabled = False

                txt_CoeficienteDeConsumoIrrigacao.Enabled = False
                txt_CoeficienteMultiplicadorT.Enabled = False
                txt_PrecoPublicoUnitarioCaptacao.Enabled = False
                txt_PrecoPublicoUnitarioConsumo.Enabled = False
                txt_PrecoPublicoUnitarioLancamento.Enabled = False

                txt_CoeficienteDeLancamento.Enabled = False
                txt_VolumeAnualCaptacao.Text = ""
                txt_VolumeAnualConsumo.Text = ""
                txt_VolumeAnualLancado.Text = ""
                txt_CargaAnualDBO.Text = ""
                txt_ConcentracaoDBO.Text = ""
                txt_CoeficienteDeConsumoIrrigacao.Text = ""
                txt_CoeficienteDeLancamento.Text = ""
                txt_CoeficienteMultiplicadorT.Text = ""
                txt_PrecoPublicoUnitarioCaptacao.Text = ""
                txt_PrecoPublicoUnitarioConsumo.Text = ""
                txt_PrecoPublicoUnitarioLancamento.Text = ""

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"

            End If

        End If

        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe I") Then


            ' The D suffix makes this a Decimal literal, so 1.1 is stored exactly and not as a
            ' binary floating-point approximation.
            CoeficienteDeCaptacaoPorClasse = 1.1D

        End If

        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe II") Then

            CoeficienteDeCaptacaoPorClasse = 1D

        End If

        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe III") Then

            CoeficienteDeCaptacaoPorClasse = 0.9D

        End If


        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe IV") Then

            CoeficienteDeCaptacaoPorClasse = 0.8D

        End If


    End Sub

End Class
