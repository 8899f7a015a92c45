' Computes water-use charges on a form: one handler decides which DBO input box is editable, and
' the other validates the typed volumes and shows the charged amounts. For the "Irrigação" user
' type only the captação volume is read, and consumption is a fixed 80% of it. For every other
' type, consumption is captação minus lançamento, and a lançamento charge is added from the DBO
' load. Each check reads the text boxes after they have been rewritten with "#,##0.00", so zero is
' recognised by the text "0,00". Results are kept in class-level fields and labels, and the report
' button and menu item are enabled only on paths that have just shown a total.
Partial Public Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits System.Windows.Forms.Form

    '=====================================================
    'ÁREA DE DECLARAÇÃO DE VARIÁVEIS
    'Declarar aqui somente as variáveis utilizadas em mais de um procedimento/evento.
    '=====================================================

    '=====================================================
    'FIM DA ÁREA DE DECLARAÇÃO DE VARIÁVEIS
    '=====================================================

    Private Sub rdbtt_ConcentracaoDeDBO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbtt_ConcentracaoDeDBO.CheckedChanged
        ' Concentração chosen: its box becomes the input and is cleared, and the load box is
        ' locked because btt_Calcular_Click then derives the load from concentração times
        ' lançamento.
        If rdbtt_ConcentracaoDeDBO.Checked = True Then
            txt_ConcentracaoDBO.Enabled = True
            txt_CargaAnualDBO.Enabled = False
            txt_ConcentracaoDBO.Text = ""
        End If

        ' Also runs when btt_Calcular_Click unchecks this button in code, which enables and clears
        ' the load box; the caller disables the boxes again right after. This enabled-load,
        ' disabled-concentração state is exactly what the carga branch of the calculation tests
        ' for.
        If rdbtt_ConcentracaoDeDBO.Checked = False Then
            txt_ConcentracaoDBO.Enabled = False
            txt_CargaAnualDBO.Enabled = True
            txt_CargaAnualDBO.Text = ""
        End If
    End Sub

    Private Sub btt_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_Calcular.Click

        ' Irrigação needs only the captação volume; every other user type also needs lançamento
        ' and a DBO input.
        If cmbx_TipoUsuario.SelectedItem.Equals("Irrigação") Then
            '==============================================================
            'ATRIBUIÇÕES 1 PARA TESTES 

            PrecoPublicoUnitarioDeCaptacao = 0.01D
            ' Prices and coefficients are reassigned on every click, so each calculation starts
            ' from these fixed values regardless of earlier runs.
            PrecoPublicoUnitarioDeConsumo = 0.02D
            CoeficienteDeConsumoIrrigacao = 0.8D
            CoeficienteDeConsumo = CoeficienteMultiplicadorT
            'TERMINO 1
            '==============================================================
            If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) Then
                ' The text is converted implicitly under the current culture and then written back
                ' as "#,##0.00", so the "0,00" test below runs on normalised text. Any value that
                ' rounds to zero, e.g. 0.004, shows as "0,00" and is rejected as zero.
                VolumeAnualDeCaptacao = Me.txt_VolumeAnualCaptacao.Text
                txt_VolumeAnualCaptacao.Text = VolumeAnualDeCaptacao.ToString("#,##0.00")
                If txt_VolumeAnualCaptacao.Text <> "0,00" Then
                    ' Example: captação 1000 gives consumption 800; with CoeficienteDeCaptacao and
                    ' CoeficienteDeConsumo both 1 the charges are R$ 10,00 and R$ 16,00, total R$
                    ' 26,00.
                    VolumeAnualDeConsumo = VolumeAnualDeCaptacao * CoeficienteDeConsumoIrrigacao
                    txt_VolumeAnualConsumo.Text = VolumeAnualDeConsumo.ToString("#,##0.00")
                    ValorCobradoDeCaptacao = VolumeAnualDeCaptacao * PrecoPublicoUnitarioDeCaptacao * CoeficienteDeCaptacao
                    ValorCobradoDeConsumo = VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo * CoeficienteDeConsumo
                    ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo
                    '-----------------
                    lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")
                    lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")
                    lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")
                    '----------------
                    gerarRelatorioButton.Enabled = True
                    gerarRelatorioButton.Visible = True
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ElseIf txt_VolumeAnualCaptacao.Text = "0,00" Then
                    ' Zero and non-numeric volumes both blank the consumption box, reset every
                    ' label to R$ 0,00 and hide the report controls, so no earlier total stays
                    ' reportable.
                    Call MessageBox.Show("O Volume Anual de Captação não pode ser igual 0!", "Volume Anual de Captação", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txt_VolumeAnualConsumo.Text = ""
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                End If
            ElseIf IsNumeric(Me.txt_VolumeAnualCaptacao.Text) = False Then
                Call MessageBox.Show("Insira o Volume Anual de Captação!", "Volume Anual de Captação", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txt_VolumeAnualConsumo.Text = ""
                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If
        Else
            '==============================================================
            'ATRIBUIÇÕES 2 PARA TESTES 
            PrecoPublicoUnitarioDeCaptacao = 0.01D
            ' Same captação and consumption prices as irrigação, plus the lançamento price; with
            ' CoeficienteDeLancamento at 1 the lançamento charge is simply carga × 0.07.
            PrecoPublicoUnitarioDeConsumo = 0.02D
            PrecoPublicoUnitarioDeLancamento = 0.07D
            CoeficienteDeConsumoIrrigacao = 0.8D
            CoeficienteDeConsumo = CoeficienteMultiplicadorT
            CoeficienteDeLancamento = 1
            'TÉRMINO 2
            '==============================================================
            If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) Then
                ' Captação is normalised as in the irrigação branch; only its charge is computed
                ' here, and that value is reused by every label-filling block further down in this
                ' click.
                VolumeAnualDeCaptacao = Me.txt_VolumeAnualCaptacao.Text
                txt_VolumeAnualCaptacao.Text = VolumeAnualDeCaptacao.ToString("#,##0.00")
                If txt_VolumeAnualCaptacao.Text <> "0,00" Then
                    ValorCobradoDeCaptacao = VolumeAnualDeCaptacao * PrecoPublicoUnitarioDeCaptacao * CoeficienteDeCaptacao
                ElseIf txt_VolumeAnualCaptacao.Text = "0,00" Then
                    Call MessageBox.Show("O Volume Anual de Captação não pode ser igual 0!", "Volume Anual de Captação", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                End If
            ElseIf IsNumeric(Me.txt_VolumeAnualCaptacao.Text) = False Then
                ' Only a message here; every later block requires a numeric captação, so nothing
                ' else runs on this path.
                Call MessageBox.Show("Insira o Volume Anual de Captação!", "Volume Anual de Captação", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' And evaluates every operand, but IsNumeric cannot throw, so that is harmless. The
            ' captação text tested is the reformatted one, so a zero captação skips all lançamento
            ' processing.
            If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(Me.txt_VolumeAnualLancado.Text) Then
                VolumeAnualDeLancamento = Me.txt_VolumeAnualLancado.Text
                ' Lançamento must be strictly smaller than captação because consumption is their
                ' difference: 1000 and 1000 is rejected, 1000 and 300 gives 700.
                If VolumeAnualDeCaptacao <= VolumeAnualDeLancamento Then
                    Call MessageBox.Show("O Volume Anual de Lançamento não pode ser maior ou igual ao Volume Anual de Captação!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    '-----------APAGA AS INFORMAÇÕES---------------
                    txt_VolumeAnualConsumo.Text = ""
                    txt_CargaAnualDBO.Text = ""
                    txt_ConcentracaoDBO.Text = ""
                    ' Unchecking the concentração button fires its CheckedChanged handler, which
                    ' enables and clears the load box; the disabling lines that follow must stay
                    ' after it. Clearing txt_VolumeAnualLancado also makes the "0,00" and
                    ' IsNumeric tests below fail, so nothing else runs after this reset.
                    rdbtt_CargaAnualDeDBO.Checked = False
                    rdbtt_ConcentracaoDeDBO.Checked = False
                    rdbtt_CargaAnualDeDBO.Enabled = False
                    rdbtt_ConcentracaoDeDBO.Enabled = False
                    txt_CargaAnualDBO.Enabled = False
                    txt_ConcentracaoDBO.Enabled = False
                    txt_VolumeAnualLancado.Text = ""
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    '-----------------------------------------------
                ElseIf VolumeAnualDeCaptacao > VolumeAnualDeLancamento Then
                    txt_VolumeAnualLancado.Text = VolumeAnualDeLancamento.ToString("#,##0.00")
                    ' Consumption is captação minus lançamento, always positive here because of
                    ' the comparison above.
                    VolumeAnualDeConsumo = VolumeAnualDeCaptacao - VolumeAnualDeLancamento
                    txt_VolumeAnualConsumo.Text = VolumeAnualDeConsumo.ToString("#,##0.00")
                End If
                ' A lançamento that formats to zero needs no DBO: consumption equals captação and
                ' the lançamento charge is 0. Example: captação 1000 gives consumption 1000 and,
                ' with both coefficients 1, R$ 10,00 + R$ 20,00 = R$ 30,00.
                If txt_VolumeAnualLancado.Text = "0,00" Then
                    lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")
                    VolumeAnualDeConsumo = VolumeAnualDeCaptacao - VolumeAnualDeLancamento
                    txt_VolumeAnualConsumo.Text = VolumeAnualDeConsumo.ToString("#,##0.00")
                    ValorCobradoDeConsumo = VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo * CoeficienteDeConsumo
                    lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")
                    ValorCobradoDeLancamento = 0
                    lbl_ValorCobradoLancamento.Text = ValorCobradoDeLancamento.ToString("R$ #,##0.00")
                    ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo + ValorCobradoDeLancamento
                    lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")
                    gerarRelatorioButton.Enabled = True
                    gerarRelatorioButton.Visible = True
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                    ' Both DBO options are locked because the later DBO block requires a nonzero
                    ' lançamento and so never runs on this path.
                    rdbtt_CargaAnualDeDBO.Checked = False
                    rdbtt_ConcentracaoDeDBO.Checked = False
                    rdbtt_CargaAnualDeDBO.Enabled = False
                    rdbtt_ConcentracaoDeDBO.Enabled = False
                    txt_CargaAnualDBO.Enabled = False
                    txt_ConcentracaoDBO.Enabled = False
                    ' Written after the unchecks above so the clearing done by CheckedChanged does
                    ' not leave the DBO boxes empty.
                    txt_CargaAnualDBO.Text = "0,00"
                    txt_ConcentracaoDBO.Text = "0,00"
                End If
            ElseIf IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(Me.txt_VolumeAnualLancado.Text) = False Then
                ' Lançamento is missing while captação is valid: the captação charge already
                ' computed is not shown, and all labels are reset.
                Call MessageBox.Show("Insira o Volume Anual de Lançamento!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If
            ' Both volumes are nonzero, so a DBO input becomes required. At most one of the three
            ' choices below applies; their Enabled tests mirror the box states that CheckedChanged
            ' leaves for each radio selection.
            If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(Me.txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" Then
                rdbtt_CargaAnualDeDBO.Enabled = True
                rdbtt_ConcentracaoDeDBO.Enabled = True
                ' Neither DBO option chosen yet: prompt, and zero the labels so no partial total
                ' is shown.
                If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And IsNumeric(Me.txt_VolumeAnualConsumo.Text) And IsNumeric(Me.txt_VolumeAnualLancado.Text) And Me.txt_VolumeAnualLancado.Text <> "0,00" And rdbtt_CargaAnualDeDBO.Enabled = True And rdbtt_ConcentracaoDeDBO.Enabled = True And rdbtt_CargaAnualDeDBO.Checked = False And rdbtt_ConcentracaoDeDBO.Checked = False Then
                    Call MessageBox.Show("Escolha uma opção de entrada: Carga Anual de DBO ou Concentração de DBO!", "Opção de entrada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                End If
                If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And IsNumeric(Me.txt_VolumeAnualConsumo.Text) And IsNumeric(Me.txt_VolumeAnualLancado.Text) And Me.txt_VolumeAnualLancado.Text <> "0,00" And rdbtt_CargaAnualDeDBO.Enabled = True And rdbtt_ConcentracaoDeDBO.Enabled = True And rdbtt_CargaAnualDeDBO.Checked = True And txt_CargaAnualDBO.Enabled = True And IsNumeric(txt_CargaAnualDBO.Text) And rdbtt_ConcentracaoDeDBO.Checked = False And txt_ConcentracaoDBO.Enabled = False Then
                    ' Carga given: concentração is derived by dividing by lançamento, which the
                    ' "0,00" guard keeps away from zero. Example: carga 600 and lançamento 300
                    ' give 2,00, and the lançamento charge is 600 × 0.07 × 1 = R$ 42,00.
                    CargaAnualDeDBO = Me.txt_CargaAnualDBO.Text
                    txt_CargaAnualDBO.Text = CargaAnualDeDBO.ToString("#,##0.00")
                    ConcentracaoDeDBO = CargaAnualDeDBO / VolumeAnualDeLancamento
                    txt_ConcentracaoDBO.Text = ConcentracaoDeDBO.ToString("#,##0.00")
                    '-----------------
                    lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")
                    ' Uses the consumption volume set from captação minus lançamento earlier in
                    ' this click, so this block depends on that step having run first.
                    ValorCobradoDeConsumo = VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo * CoeficienteDeConsumo
                    lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")
                    ValorCobradoDeLancamento = CargaAnualDeDBO * PrecoPublicoUnitarioDeLancamento * CoeficienteDeLancamento
                    lbl_ValorCobradoLancamento.Text = ValorCobradoDeLancamento.ToString("R$ #,##0.00")
                    ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo + ValorCobradoDeLancamento
                    lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")
                    '-----------------
                    gerarRelatorioButton.Enabled = True
                    gerarRelatorioButton.Visible = True
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ElseIf IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And IsNumeric(Me.txt_VolumeAnualConsumo.Text) And IsNumeric(Me.txt_VolumeAnualLancado.Text) And Me.txt_VolumeAnualLancado.Text <> "0,00" And rdbtt_CargaAnualDeDBO.Enabled = True And rdbtt_ConcentracaoDeDBO.Enabled = True And rdbtt_CargaAnualDeDBO.Checked = True And txt_CargaAnualDBO.Enabled = True And IsNumeric(txt_CargaAnualDBO.Text) = False And rdbtt_ConcentracaoDeDBO.Checked = False And txt_ConcentracaoDBO.Enabled = False Then
                    ' Carga option chosen but its box is not numeric: nothing is derived and the
                    ' labels are zeroed.
                    Call MessageBox.Show("Insira a Carga Anual de DBO!", "Carga Anual de DBO", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                End If
                If IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And IsNumeric(Me.txt_VolumeAnualConsumo.Text) And IsNumeric(Me.txt_VolumeAnualLancado.Text) And Me.txt_VolumeAnualLancado.Text <> "0,00" And rdbtt_CargaAnualDeDBO.Enabled = True And rdbtt_ConcentracaoDeDBO.Enabled = True And rdbtt_CargaAnualDeDBO.Checked = False And txt_CargaAnualDBO.Enabled = False And rdbtt_ConcentracaoDeDBO.Checked = True And txt_ConcentracaoDBO.Enabled = True And IsNumeric(txt_ConcentracaoDBO.Text) Then
                    ' Concentração given: the load is concentração × lançamento, the inverse of
                    ' the carga branch, so 2 and 300 give 600 and the same R$ 42,00 lançamento
                    ' charge.
                    ConcentracaoDeDBO = Me.txt_ConcentracaoDBO.Text
                    txt_ConcentracaoDBO.Text = ConcentracaoDeDBO.ToString("#,##0.00")
                    CargaAnualDeDBO = ConcentracaoDeDBO * VolumeAnualDeLancamento
                    txt_CargaAnualDBO.Text = CargaAnualDeDBO.ToString("#,##0.00")
                    '-----------------
                    lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")
                    ValorCobradoDeConsumo = VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo * CoeficienteDeConsumo
                    lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")
                    ValorCobradoDeLancamento = CargaAnualDeDBO * PrecoPublicoUnitarioDeLancamento * CoeficienteDeLancamento
                    lbl_ValorCobradoLancamento.Text = ValorCobradoDeLancamento.ToString("R$ #,##0.00")
                    ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo + ValorCobradoDeLancamento
                    lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")
                    '-----------------
                    gerarRelatorioButton.Enabled = True
                    gerarRelatorioButton.Visible = True
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ElseIf IsNumeric(Me.txt_VolumeAnualCaptacao.Text) And IsNumeric(Me.txt_VolumeAnualConsumo.Text) And IsNumeric(Me.txt_VolumeAnualLancado.Text) And Me.txt_VolumeAnualLancado.Text <> "0,00" And rdbtt_CargaAnualDeDBO.Enabled = True And rdbtt_ConcentracaoDeDBO.Enabled = True And rdbtt_CargaAnualDeDBO.Checked = False And txt_CargaAnualDBO.Enabled = False And rdbtt_ConcentracaoDeDBO.Checked = True And txt_ConcentracaoDBO.Enabled = True And IsNumeric(txt_ConcentracaoDBO.Text) = False Then
                    ' Concentração option chosen but its box is not numeric: prompt, zero the
                    ' labels and hide the report controls.
                    Call MessageBox.Show("Insira a Concentração de DBO!", "Concentração de DBO", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                End If
            End If
        End If

    End Sub

End Class
