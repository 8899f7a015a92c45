' Criar uma classe com nome da respectiva sessão para fazer os cálculos

Public Class MineracaoEOutros
    Inherits _01_02_01_00_MetodologiaPropostaUsoInterno

#Region "Usos distintos (Mineração e Outros)"
    '-----------------------------------------------Usos distintos (Mineração e Outros)-------------------------------------------------------------------------

    Sub calcularMineracaoEOutros()

        ' Runs the charge calculation only for the Mineração or Outros user types, and only once a
        ' water-body class and a base year are chosen; otherwise nothing on the form changes.
        ' Inputs are checked in a fixed chain: granted withdrawal, measured withdrawal, discharge,
        ' then dilution. Every later stage repeats the conditions of the stages before it, so a
        ' call shows at most one message and stops at the first missing or invalid value.
        If (tipoDoUsuarioComboBox.SelectedItem.Equals("Mineração") Or tipoDoUsuarioComboBox.SelectedItem.Equals("Outros")) And classeDoCorpoHidricoComboBox.SelectedItem <> "Selecione" And anoBaseComboBox.SelectedItem <> "Selecione" Then

            '--------------------------------------------- Volume Anual de Captação Outorgado-----------------------------------------------------------------------------------
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True Then
                ' The text is converted implicitly under the current culture and written back with
                ' group separators and two decimals, so later checks can compare the box text with
                ' the literal "0,00". That literal matches only where the culture uses a comma as
                ' decimal separator; for example "1500" shows as "1.500,00" under pt-BR.
                volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                ' The box now holds rounded text, so any value below 0,005 counts as zero here and
                ' is rejected; for example "0,004" becomes "0,00".
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    ' Reading the formatted text back makes the stored volume equal to the
                    ' two-decimal value shown. For example, 1234,567 becomes "1.234,57" and then
                    ' 1234.57, so the ratio and charges below use the displayed figure.
                    volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")


                Else
                    If volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                        ' Refusing zero keeps the divisor of the measured-to-granted ratio below
                        ' nonzero. The downstream boxes and result labels are reset and the report
                        ' actions hidden. The granted box keeps "0,00", which makes every later
                        ' stage skip.
                        MessageBox.Show("O Volume Anual de Captação Outorgado não pode ser igual a 0!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        gerarRelatorioButton.Visible = False
                        gerarRelatorioButton.Enabled = False
                        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                        volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                        volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                        volumeAnualDeDiluicaoTextBox.Text = ""
                        volumeAnualIndiponivelTextBox.Text = ""
                        volumeAnualDeConsumoTextBox.Text = ""
                        resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                        resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                        resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                        resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                    End If
                End If
            Else
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = False Then
                    ' Empty or non-numeric text ends the chain here with the same reset as the
                    ' zero case. The entries after this one are cleared too, so they must be typed
                    ' again.
                    MessageBox.Show("Insira o Volume Anual de Captação Outorgado!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            End If


            '------------------------------------------------Volume Anual de Captação Medido----------------------------------------------------------------------------------
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = True Then


                ' Zero is accepted for the measured volume, with no check like the one on the
                ' granted volume. A measured zero later selects the 1, 0, 0 coefficients and the
                ' consumption based on the granted volume.
                volumeAnualDeCaptacaoMedido = volumeAnualDeCaptacaoMedidoTextBox.Text
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")

            Else
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = False Then
                    ' The measured box itself is left as typed so it can be corrected, while the
                    ' entries and results after it are cleared.
                    MessageBox.Show("Insira o Volume Anual de Captação Medido!", "Volume Anual de Captação Medido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"

                End If
            End If

            '------------------------------------------------Volume Anual de Lançamento---------------------------------------------------------------------
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = True And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) = True Then

                ' Discharge is formatted the same way as the granted volume, and its zero test
                ' below decides whether dilution can be entered.
                volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                '------------------------------------- Condições que interferem em Volume Anual de Diluição-------------------------------------
                If volumeAnualDeLancamentoOutorgadoTextBox.Text = "0,00" Then
                    ' With no discharge, dilution is forced to "0,00" and locked. That text is
                    ' numeric, so the dilution stage below still runs and computes the charges
                    ' without waiting for user input.
                    volumeAnualDeDiluicaoTextBox.Text = "0,00"
                    volumeAnualDeDiluicaoTextBox.Enabled = False
                Else
                    If volumeAnualDeLancamentoOutorgadoTextBox.Text <> "0,00" Then
                        volumeAnualDeDiluicaoTextBox.Enabled = True
                    End If
                End If

                ' Discharge is capped by the measured volume when one was given, and otherwise by
                ' the granted volume (checked after this block). This matches the volume that
                ' consumption subtracts it from later. Example: granted 1000, measured 800,
                ' discharge 900 shows the message below; granted 1000, measured 0, discharge 900
                ' passes.
                If volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido Then

                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")

                Else
                    If volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoMedido Then
                        MessageBox.Show("O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Medido!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        gerarRelatorioButton.Visible = False
                        gerarRelatorioButton.Enabled = False
                        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                        ' Clearing the discharge box makes its IsNumeric test fail, so the
                        ' dilution stage and its message are skipped and no charge is computed.
                        volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                        volumeAnualDeDiluicaoTextBox.Text = ""
                        volumeAnualIndiponivelTextBox.Text = ""
                        volumeAnualDeConsumoTextBox.Text = ""
                        resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                        resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                        resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                        resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"

                    End If
                End If

                ' Reached with effect only when the measured text is "0,00", so it never overlaps
                ' the previous cap. The comparison uses the stored variables, which both came from
                ' the rounded text.
                If volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado Then

                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")

                Else
                    If volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoOutorgado Then
                        MessageBox.Show("O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Outorgado!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        gerarRelatorioButton.Visible = False
                        gerarRelatorioButton.Enabled = False
                        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                        volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                        volumeAnualDeDiluicaoTextBox.Text = ""
                        volumeAnualIndiponivelTextBox.Text = ""
                        volumeAnualDeConsumoTextBox.Text = ""
                        resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                        resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                        resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                        resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"

                    End If
                End If
            Else
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = True And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) = False Then
                    ' Shown only when every earlier input is valid and the discharge is empty or
                    ' non-numeric.
                    MessageBox.Show("Insira o Volume Anual de Lançamento!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"


                End If
            End If

            '-------------------------------------------------- Volume Anual de Diluição-------------------------------------------------------
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = True And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) = True And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) = True Then

                ' All four inputs are valid at this point, so report generation is enabled before
                ' the figures are computed.
                gerarRelatorioButton.Visible = True
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True

                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")

                ' --------------------------------------------Volume Anual Indisponível--------------------------------------------------------------------

                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                ' Unavailable volume is discharge plus dilution, for example 300 + 200 = 500. It
                ' is the base of the discharge charge.
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")

                '----------------------------------------------Coeficiente de Captação----------------------------------------------------------------------
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua * coeficienteRural

                ' The granted volume is nonzero here because this stage requires its text to
                ' differ from "0,00". Example: measured 800 over granted 1000 gives 0.8.
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                ' --------------------------------------Coeficiente de Outorga, medição e Disponibilização-------------------------------------------
                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    ' Ratio bands for outorga, medição and disponibilização: below 0.7 gives 0.2,
                    ' 0.8 and 1; from 0.7 up to but not including 1 gives 0.2, 0.8 and 0; 1 or
                    ' more gives 0, 1 and 0. The three ranges do not overlap, so exactly one
                    ' applies to each ratio.
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1

                End If

                If razaoVolumeMedidoXVolumeOutorgado >= 0.7 And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0

                End If

                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                '------------------------------------Caso especial para o coeficiente de outorga, medição e disponibilização ------------------------------------
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then

                    ' A ratio of exactly 0 also falls in the below-0.7 band, so this block must
                    ' stay after it to overwrite those values with 1, 0 and 0.
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                '---------------------------------------------------- Volume Anual de Consumo--------------------------------------------------------------------------------

                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    ' Consumption subtracts discharge from the granted volume when nothing was
                    ' measured, and from the measured volume otherwise. The earlier cap uses the
                    ' same volume, so a result reached here is not negative. Example: measured 800
                    ' with discharge 300 gives 500.
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                Else
                    If razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                        volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                        volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")

                    End If
                End If

                '------------------------------------------------ Coeficiente de Consumo--------------------------------------------------------------------------
                coeficienteDeConsumo = coeficienteDeCaptacao


                '--------------------------------------------- Valor Cobrado De Captação----------------------------------------------------------------------------
                valorCobradoDeCaptacao = ((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + coeficienteDeDisponibilizacao * (0.70 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                ' Billed withdrawal volume is outorga × granted + medição × measured +
                ' disponibilização × (0.7 × granted − measured). That volume is then multiplied by
                ' precoPublicoUnitarioDeCaptacao and by coeficienteDeCaptacao, the product of
                ' coeficienteDeClasseDoCorpoHidrico, coeficienteDeEficienciaDoUsoDaAgua and
                ' coeficienteRural. With granted 1000: measured 800 gives 200 + 640 = 840;
                ' measured 500 gives 200 + 400 + 200 = 800; measured 1200 gives 1200; measured 0
                ' gives 1000. The price and those three factors are not assigned in this method.
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")

                '----------------------------------------------- Valor Cobrado De Consumo---------------------------------------------------------------------------
                valorCobradoDeConsumo = (volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo) * coeficienteDeConsumo
                ' coeficienteDeConsumo was set equal to coeficienteDeCaptacao just above, so both
                ' charges scale by the same factor. For example, 500 consumed gives 500 ×
                ' precoPublicoUnitarioDeConsumo × that factor.
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")


                '---------------------------------------------------Valor Cobrado De Lançamento-------------------------------------------------------------------------
                valorCobradoDeLancamento = (volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento
                ' coeficienteDeLancamento and the discharge unit price are not assigned in this
                ' method, so they keep whatever values the object already holds. With 500
                ' unavailable, the charge is 500 × price × coefficient.
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")

                '---------------------------------------------------------Valor Cobrado Total----------------------------------------------------------------
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                ' The total is the sum of the three charges. All four labels use the "R$" prefix
                ' with the same two-decimal format, matching the "R$ 0,00" text the reset paths
                ' write.
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")

            Else
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = True And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = True And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) = True And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) = False Then
                    ' When dilution is missing or non-numeric, the report stays hidden and only
                    ' the derived volumes and results are cleared; the four inputs keep their
                    ' values.
                    MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"

                End If
            End If
        End If
#End Region
    End Sub

End Class
