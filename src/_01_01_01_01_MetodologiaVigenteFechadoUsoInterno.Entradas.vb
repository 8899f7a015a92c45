' Sets up the inputs of a simulator that works out charges in R$. Picking a user type and a
' water-body class enables the matching volume and DBO fields, clears typed values and resets the
' R$ result labels. It also keeps the capture coefficient equal to a class coefficient times a
' user-type multiplier. Each combo handler sets one factor through a setter that recomputes the
' product from both shared fields, so the coefficient is correct whichever combo changed last. The
' numeric text boxes accept only digits, one comma and backspace. Any key press in them, like any
' combo change, hides and disables both report actions.
Partial Public Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When this form closes, the initial menu form is shown again, returning the user to the start
    ''' screen.
    ''' </summary>
    Private Sub _01_01_01_01_MetodologiaVigenteFechadoUsoInterno_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        _01_00_00_00_MenuInicial.Show()
    End Sub

    Private Sub cmbx_TipoUsuario_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbx_TipoUsuario.SelectedIndexChanged

        Dim selectedTipoUsuario As Object = cmbx_TipoUsuario

        ' Both branches put the class combo back to Selecione and turn the report actions off. The
        ' only difference is whether a class can be chosen, so changing the user type means the
        ' class must be picked again.
        If cmbx_TipoUsuario.SelectedItem.Equals("Selecione") = True Then

            'defini os parametros do simulador da metodologia igual a "Selecione"
            cmbx_ClasseCorpoHidrico.Enabled = False
            cmbx_ClasseCorpoHidrico.Text = "Selecione"
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Else

            'defini os parametros do simulador da metodologia diferente de "Selecione"
            cmbx_ClasseCorpoHidrico.Enabled = True
            cmbx_ClasseCorpoHidrico.Text = "Selecione"
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        End If

        If cmbx_TipoUsuario.SelectedItem.Equals("Irrigação") = True Or cmbx_TipoUsuario.SelectedItem.Equals("Dessedentação Animal") = True Or cmbx_TipoUsuario.SelectedItem.Equals("Aquicultura") = True Then
            ValorCoeficienteMultiplicadorT(0.025D)
        End If
        If cmbx_TipoUsuario.SelectedItem.Equals("Indústria") = True Or cmbx_TipoUsuario.SelectedItem.Equals("Saneamento") = True Or cmbx_TipoUsuario.SelectedItem.Equals("Mineração") = True Or cmbx_TipoUsuario.SelectedItem.Equals("Outro") = True Then
            ValorCoeficienteMultiplicadorT(1D)
        End If

    End Sub

    ''' <summary>
    ''' Stores the user-type multiplier and at once recomputes the capture coefficient with the
    ''' class coefficient already held, so the product always reflects the current value of both
    ''' combos.
    ''' </summary>
    Function ValorCoeficienteMultiplicadorT(ByVal CoeficienteMultiplicadorTemp As Decimal)

        CoeficienteMultiplicadorT = CoeficienteMultiplicadorTemp
        CoeficienteDeCaptacao = CoeficienteDeCaptacaoPorClasse * CoeficienteMultiplicadorT

    End Function

    Private Sub cmbx_ClasseCorpoHidrico_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbx_ClasseCorpoHidrico.SelectedIndexChanged


        Dim selectedBaciaCH As Object = cmbx_ClasseCorpoHidrico.SelectedItem

        ' Selecione disables the volume and DBO inputs, empties every text box and shows R$ 0,00
        ' in all four charge labels. The calculate button stays visible but disabled.
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Selecione") = True Then

            'defini os parametros do simulador da metodologia igual a "Selecione"
            txt_VolumeAnualCaptacao.Enabled = False
            txt_VolumeAnualLancado.Enabled = False
            rdbtt_CargaAnualDeDBO.Enabled = False
            ' Unchecking the load radio raises its CheckedChanged handler, which enables the
            ' concentration box. The later line that disables that box overrides it, so this order
            ' of steps matters.
            rdbtt_CargaAnualDeDBO.Checked = False
            rdbtt_ConcentracaoDeDBO.Checked = False
            rdbtt_ConcentracaoDeDBO.Enabled = False
            txt_CargaAnualDBO.Enabled = False
            txt_ConcentracaoDBO.Enabled = False
            btt_Calcular.Enabled = False
            btt_Calcular.Visible = True
            txt_VolumeAnualCaptacao.Text = ""
            txt_VolumeAnualConsumo.Text = ""
            txt_VolumeAnualLancado.Text = ""
            txt_CargaAnualDBO.Text = ""
            txt_ConcentracaoDBO.Text = ""
            lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
            lbl_ValorCobradoConsumo.Text = "R$ 0,00"
            lbl_ValorCobradoLancamento.Text = "R$ 0,00"
            lbl_ValorCobradoTotal.Text = "R$ 0,00"
            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False


        Else
            'defini os parametros do simulador da metodologia diferente de "Selecione"
            btt_Calcular.Enabled = True
            gerarRelatorioButton.Visible = False
            gerarRelatorioButton.Enabled = False
            arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            ' Irrigação has no discharge: the discharged-volume box stays disabled and the
            ' discharge label reads Sem lançamento instead of an amount. Other user types can
            ' enter both captured and discharged volume.
            If cmbx_TipoUsuario.SelectedItem.Equals("Irrigação") = True Then
                txt_VolumeAnualCaptacao.Enabled = True
                txt_VolumeAnualLancado.Enabled = False
                rdbtt_CargaAnualDeDBO.Enabled = False
                rdbtt_ConcentracaoDeDBO.Enabled = False
                rdbtt_CargaAnualDeDBO.Checked = False
                rdbtt_ConcentracaoDeDBO.Checked = False
                txt_CargaAnualDBO.Enabled = False
                txt_ConcentracaoDBO.Enabled = False
                txt_VolumeAnualCaptacao.Text = ""
                txt_VolumeAnualConsumo.Text = ""
                txt_VolumeAnualLancado.Text = ""
                txt_CargaAnualDBO.Text = ""
                txt_ConcentracaoDBO.Text = ""
                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "Sem lançamento"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            Else
                txt_VolumeAnualCaptacao.Enabled = True
                txt_VolumeAnualLancado.Enabled = True
                rdbtt_CargaAnualDeDBO.Enabled = False
                rdbtt_ConcentracaoDeDBO.Enabled = False
                rdbtt_CargaAnualDeDBO.Checked = False
                rdbtt_ConcentracaoDeDBO.Checked = False
                txt_CargaAnualDBO.Enabled = False
                txt_ConcentracaoDBO.Enabled = False
                txt_VolumeAnualCaptacao.Text = ""
                txt_VolumeAnualConsumo.Text = ""
                txt_VolumeAnualLancado.Text = ""
                txt_CargaAnualDBO.Text = ""
                txt_ConcentracaoDBO.Text = ""
                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            End If

        End If


        'Determina o coeficiente de captação por classe de corpo hídrico
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Selecione") = True Then
            ValorCoeficienteDeCaptacaoPorClasse(0D)
        End If
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe I") = True Then
            ValorCoeficienteDeCaptacaoPorClasse(1.1D)
        End If
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe II") = True Then
            ValorCoeficienteDeCaptacaoPorClasse(1D)
        End If
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe III") = True Then
            ValorCoeficienteDeCaptacaoPorClasse(0.9D)
        End If
        If cmbx_ClasseCorpoHidrico.SelectedItem.Equals("Classe IV") = True Then
            ValorCoeficienteDeCaptacaoPorClasse(0.8D)
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the multiplier setter: it stores the class coefficient and recomputes the same
    ''' product, so the two setters can run in either order.
    ''' </summary>
    Function ValorCoeficienteDeCaptacaoPorClasse(ByVal Kcap_classe_temp As Decimal)

        CoeficienteDeCaptacaoPorClasse = Kcap_classe_temp
        CoeficienteDeCaptacao = CoeficienteDeCaptacaoPorClasse * CoeficienteMultiplicadorT

    End Function

    Private Sub txt_VolumeAnualCaptacao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_VolumeAnualCaptacao.KeyPress


        ' The report actions are hidden before any filtering, so every key press in this box, even
        ' a rejected one, withdraws the current report.
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        If Asc(e.KeyChar) = 1 Then Exit Sub 'ctrl + A
        If Asc(e.KeyChar) = 26 Then Exit Sub 'ctrl + Z
        If Asc(e.KeyChar) = 3 Then Exit Sub 'ctrl + C
        If Asc(e.KeyChar) = 22 Then Exit Sub 'ctrl + V
        If Asc(e.KeyChar) = 24 Then Exit Sub 'ctrl + X

        ' Refuses every character except digits, comma and backspace (Chr(8)) by comparing
        ' characters. For example, a, . and - are discarded while 7 passes.
        If ((e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> Chr(8)) Then
            e.Handled = True
            Exit Sub
        End If
        ' Only one decimal comma is allowed. Typing a comma when the text is 12,5 beeps and is
        ' discarded, while the first comma after 125 is accepted.
        If e.KeyChar = "," Then
            If txt_VolumeAnualCaptacao.Text.Contains(",") Then
                Beep()
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same filter as the captured-volume box, applied to the consumed-volume box. The single-comma
    ''' check reads this box's own text.
    ''' </summary>
    Private Sub txt_VolumeAnualConsumo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_VolumeAnualConsumo.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        If Asc(e.KeyChar) = 1 Then Exit Sub 'ctrl + A
        If Asc(e.KeyChar) = 26 Then Exit Sub 'ctrl + Z
        If Asc(e.KeyChar) = 3 Then Exit Sub 'ctrl + C
        If Asc(e.KeyChar) = 22 Then Exit Sub 'ctrl + V
        If Asc(e.KeyChar) = 24 Then Exit Sub 'ctrl + X

        If ((e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> Chr(8)) Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = "," Then
            If txt_VolumeAnualConsumo.Text.Contains(",") Then
                Beep()
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same filter for the discharged-volume box, including hiding the report actions on every key.
    ''' </summary>
    Private Sub txt_VolumeAnualLancado_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_VolumeAnualLancado.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        If Asc(e.KeyChar) = 1 Then Exit Sub 'ctrl + A
        If Asc(e.KeyChar) = 26 Then Exit Sub 'ctrl + Z
        If Asc(e.KeyChar) = 3 Then Exit Sub 'ctrl + C
        If Asc(e.KeyChar) = 22 Then Exit Sub 'ctrl + V
        If Asc(e.KeyChar) = 24 Then Exit Sub 'ctrl + X

        If ((e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> Chr(8)) Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = "," Then
            If txt_VolumeAnualLancado.Text.Contains(",") Then
                Beep()
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same filter for the annual DBO load box, which accepts a decimal comma just like the volume
    ''' boxes.
    ''' </summary>
    Private Sub txt_CargaAnualDBO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CargaAnualDBO.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        If Asc(e.KeyChar) = 1 Then Exit Sub 'ctrl + A
        If Asc(e.KeyChar) = 26 Then Exit Sub 'ctrl + Z
        If Asc(e.KeyChar) = 3 Then Exit Sub 'ctrl + C
        If Asc(e.KeyChar) = 22 Then Exit Sub 'ctrl + V
        If Asc(e.KeyChar) = 24 Then Exit Sub 'ctrl + X

        If ((e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> Chr(8)) Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = "," Then
            If txt_CargaAnualDBO.Text.Contains(",") Then
                Beep()
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same filter for the DBO concentration box; the comma check looks only at this box's text.
    ''' </summary>
    Private Sub txt_ConcentracaoDBO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ConcentracaoDBO.KeyPress


        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        If Asc(e.KeyChar) = 1 Then Exit Sub 'ctrl + A
        If Asc(e.KeyChar) = 26 Then Exit Sub 'ctrl + Z
        If Asc(e.KeyChar) = 3 Then Exit Sub 'ctrl + C
        If Asc(e.KeyChar) = 22 Then Exit Sub 'ctrl + V
        If Asc(e.KeyChar) = 24 Then Exit Sub 'ctrl + X

        If ((e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> Chr(8)) Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = "," Then
            If txt_ConcentracaoDBO.Text.Contains(",") Then
                Beep()
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Switches which DBO box can be used. Checking load enables its box and clears and disables
    ''' concentration. Unchecking it, for example when the other radio in the group is chosen, does
    ''' the reverse and clears the load box. After each toggle, only the enabled box can still hold
    ''' text.
    ''' </summary>
    Private Sub rdbtt_CargaAnualDeDBO_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbtt_CargaAnualDeDBO.CheckedChanged

        If rdbtt_CargaAnualDeDBO.Checked = True Then
            txt_CargaAnualDBO.Enabled = True
            txt_ConcentracaoDBO.Enabled = False
            txt_ConcentracaoDBO.Text = ""
        End If

        If rdbtt_CargaAnualDeDBO.Checked = False Then
            txt_CargaAnualDBO.Enabled = False
            txt_ConcentracaoDBO.Enabled = True
            txt_CargaAnualDBO.Text = ""
        End If

    End Sub

End Class
