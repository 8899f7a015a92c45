' Computes the annual water-use charge from the form's text boxes, combo boxes and radio buttons,
' and writes the captação, consumo, lançamento and total amounts to the result labels. It has one
' branch for each group of user types: Indústria, Saneamento, Irrigação, Aquicultura or Criação
' Animal, and Mineração or Outros. Inside a branch the handler is a chain of separate If blocks,
' not one ElseIf ladder, and each block retests the text boxes. A later block therefore sees text
' that an earlier one reformatted or cleared, and once a message block clears a field, every later
' block that needs it falls through. Coefficient lookups (per capita, losses, manejo, reservoir)
' only set members declared outside this method, so they must run before the block that multiplies
' them. The report button and menu item are shown and enabled only on paths that finish a
' calculation, and are hidden or disabled on every message path.
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Data.OleDb
Imports AxAcroPDFLib

Partial Public Class _01_02_01_00_MetodologiaPropostaUsoInterno
    Inherits System.Windows.Forms.Form

    'Evento do botão calcular resultados
    Public Sub calcularButton_Click(sender As Object, e As EventArgs) Handles calcularButton.Click

        'Porcentagem fixas e sujeitas a alterações
        coeficienteDeLancamento = 0.5
        ' These prices are reset on every click, so a change here reaches every branch below.
        ' Volumes are multiplied by them directly: 100 000 of captação at 0,01 gives 1 000 before
        ' coefficients, consumo is priced at 0,02, and lançamento at 0,001 is further halved by
        ' coeficienteDeLancamento.
        precoPublicoUnitarioDeCaptacao = 0.01
        precoPublicoUnitarioDeConsumo = 0.02
        precoPublicoUnitarioDeLancamento = 0.001

        'Igual Indústria
        If tipoDoUsuarioComboBox.SelectedItem.Equals("Indústria") And classeDoCorpoHidricoComboBox.SelectedItem <> "Selecione" And anoBaseComboBox.SelectedItem <> "Selecione" Then
            ' This branch runs only once class and base year have been chosen. IsNumeric and the
            ' implicit conversion from Text both follow the current culture, and the literal
            ' "0,00" used throughout matches only where the culture writes a comma as the decimal
            ' separator.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                ' The Text is converted implicitly into the outorgado member, then written back
                ' with two decimals and thousands separators. From here on the text box holds the
                ' normalised form that every later test compares against.
                volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ' The zero test compares text, not the number, so it applies to the rounded value.
                ' An entry of 0,004 displays as "0,00" and is rejected as zero. An entry of
                ' 1234,567 displays as "1.234,57" and is reread as 1234,57, so every later
                ' calculation uses the rounded figure.
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                    ' A zero outorgado stays in the box as "0,00". Every later block requires the
                    ' text to differ from "0,00", so none of them runs. The downstream boxes and
                    ' labels are cleared so that no earlier result stays on screen.
                    MessageBox.Show("O Volume Anual de Captação Outorgado não pode ser igual a 0!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    indiceDeReutilizacaoDeAguaComboBox.Text = "Selecione"
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            ElseIf Not IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                ' Non-numeric or empty input takes this path. The same fields are cleared as for a
                ' zero value, so the later IsNumeric tests on medido and lançamento also fail and
                ' the rest of the branch does nothing.
                MessageBox.Show("Insira o Volume Anual de Captação Outorgado!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                indiceDeReutilizacaoDeAguaComboBox.Text = "Selecione"
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' Medido is read only after outorgado has passed both of its checks. A measured volume
            ' of zero is accepted here. It is what later selects the "0,00" calculation path and a
            ' ratio of 0.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                volumeAnualDeCaptacaoMedido = volumeAnualDeCaptacaoMedidoTextBox.Text
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And Not IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                ' Clearing the lançamento box here makes the IsNumeric test in the next block
                ' fail, so a missing medido stops the whole chain. The outorgado box and the reuse
                ' combo box are left as entered.
                MessageBox.Show("Insira o Volume Anual de Captação Medido!", "Volume Anual de Captação Medido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            'Condições 1ª 
            '1ª esta completa, 2ª esta completa, 3ª está completa
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                ' Lançamento is parsed and normalised like the other volumes. The tests below
                ' compare the numeric member against medido or outorgado, not the text.
                volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ' A zero lançamento forces diluição to "0,00" and locks its box. The later
                ' IsNumeric test on diluição then passes without user input, and indisponível
                ' becomes 0 + 0.
                If volumeAnualDeLancamentoOutorgadoTextBox.Text = "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Text = "0,00"
                    volumeAnualDeDiluicaoTextBox.Enabled = False
                ElseIf volumeAnualDeLancamentoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Enabled = True
                End If
                ' Lançamento is capped by medido when medido is non-zero, and by outorgado
                ' otherwise, in the next pair of tests. For example, medido 50 000 with lançamento
                ' 60 000 takes the message path, and medido 50 000 with lançamento 40 000 passes.
                If volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoMedido Then
                    ' Emptying the lançamento box is what stops the calculation. Every later block
                    ' tests IsNumeric on that box, so all of them skip on this click.
                    MessageBox.Show("O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Medido!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                ' This mirror check applies when nothing was measured. With outorgado 100 000, a
                ' lançamento of 100 000 passes and 100 001 is rejected.
                If volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoOutorgado Then
                    MessageBox.Show("O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Outorgado!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                'Condições 2ª 
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And Not IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                ' A missing lançamento clears diluição, indisponível and consumo but keeps medido.
                ' The user only has to fill the box that was reported.
                MessageBox.Show("Insira o Volume Anual de Lançamento!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' This is the diluição path for a measured volume of "0,00", with lançamento bounded
            ' by outorgado. Indisponível is the plain sum: lançamento 20 000 plus diluição 10 000
            ' gives 30 000, which drives the lançamento charge below.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")
                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And Not IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                ' Only the indisponível box is cleared here. The full calculation block that
                ' follows also requires diluição to be numeric, so it skips as well.
                MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualIndiponivelTextBox.Text = ""
            End If


            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And indiceDeReutilizacaoDeAguaComboBox.SelectedItem <> "Selecione" And indiceDeAguaDeReusoComboBox.SelectedItem <> "Selecione" Then
                ' This path needs every volume plus both reuse combo boxes away from "Selecione".
                ' It covers only the case with no measured volume. The companion block further
                ' down handles a non-zero medido.
                gerarRelatorioButton.Visible = True
                'Habilita o botão
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True

                ' The combo-box tests only confirm that a selection was made. The multiplier
                ' comes from indiceDeReutilizacaoDeAgua and indiceDeAguaDeReuso, which the two
                ' combo boxes set. Example: 0.9 × 0.8 = 0.72 for eficiência.
                coeficienteDeEficienciaDoUsoDaAgua = indiceDeReutilizacaoDeAgua * indiceDeAguaDeReuso
                ' coeficienteDeClasseDoCorpoHidrico is set by the Classe combo box. A class
                ' coefficient of 1.1 with eficiência 0.72 gives a captação
                ' coefficient of 0.792.
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua

                ' The gate above guarantees the outorgado text is not "0,00", so the divisor is
                ' non-zero after rounding. On this path medido is zero, so the ratio is always 0.
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                ' The three coefficients split captação between the granted volume, the measured
                ' volume and any shortfall. At ratio 0,5 the values are 0,2, 0,8 and 1. At 0,85
                ' they are 0,2, 0,8 and 0. At 1,1 they are 0, 1 and 0.
                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                ' The bounds are half-open: a ratio of exactly 0,7 falls here, and exactly 1 falls
                ' in the next block.
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                ' At or above the granted volume, the charge is based only on the measured volume.
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                ' A ratio of 0 also matched the "< 0.7" block above. This override must stay after
                ' it, so that with no measurement the whole charge is 1 × outorgado and the
                ' shortfall term drops out.
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                ' Consumo starts from the granted volume when nothing was measured, and from the
                ' measured volume otherwise. Outorgado 100 000 with lançamento 20 000 and ratio 0
                ' gives 80 000.
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                ' Consumo uses the same combined coefficient as captação, so a change to the
                ' efficiency or class factors scales both charges alike.
                coeficienteDeConsumo = coeficienteDeCaptacao

                ' With outorgado 100 000, medido 50 000 and a coefficient of 0,792: 0,2×100 000 +
                ' 0,8×50 000 + 1×(70 000 − 50 000) = 80 000. Then 80 000 × 0,01 × 0,792 = 633,60.
                ' The last term adds the gap up to 70% of the granted volume.
                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                ' With medido 50 000 and lançamento 20 000, consumo is 30 000, and 30 000 × 0,02 ×
                ' 0,792 = 475,20.
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                ' The lançamento charge depends only on indisponível and the fixed price and
                ' coefficient: (20 000 + 10 000) × 0,001 × 0,5 = 15,00.
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                ' The total is the plain sum of the three charges. With the figures above it is
                ' 633,60 + 475,20 + 15,00 = 1 123,80, shown as "R$ 1.123,80" under a comma-decimal
                ' culture.
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            End If

            ' This is the diluição path for a non-zero measured volume. Here lançamento must not
            ' exceed medido rather than outorgado. It is exclusive with the "0,00" path above
            ' because the medido text either equals "0,00" or not.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")
                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And Not IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                ' A missing diluição clears only the indisponível box. Lançamento and medido keep
                ' their values for the next click.
                MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualIndiponivelTextBox.Text = ""
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And indiceDeReutilizacaoDeAguaComboBox.SelectedItem <> "Selecione" And indiceDeAguaDeReusoComboBox.SelectedItem <> "Selecione" Then
                ' This calculation mirrors the one above for a non-zero medido. The ratio is then
                ' positive, so the ladder picks one of the first three cases and the zero override
                ' never applies.
                gerarRelatorioButton.Visible = True
                'Habilita o botão
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True

                ' The two reuse indices and the class coefficient are read as they stand. The
                ' combo boxes only have to be off "Selecione" for this block to run.
                coeficienteDeEficienciaDoUsoDaAgua = indiceDeReutilizacaoDeAgua * indiceDeAguaDeReuso
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua

                ' Example: medido 80 000 over outorgado 100 000 gives 0,8. The coefficients are
                ' then 0,2, 0,8 and 0, and the captação base is 20 000 + 64 000 = 84 000.
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                ' This is the same captação formula as the zero-medido path. At ratio 1,2 with
                ' medido 120 000, only the measured term remains, so the base is 120 000 × 1.
                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            End If

        End If
        'Igual Saneamento
        If tipoDoUsuarioComboBox.SelectedItem.Equals("Saneamento") And classeDoCorpoHidricoComboBox.SelectedItem <> "Selecione" And anoBaseComboBox.SelectedItem <> "Selecione" Then
            ' The report prints the SNIS answer as the reservoir answer is printed for the farms.
            If simRadioButton.Checked Then indicesNoSNISSimOuNao = "Sim"
            ' If neither radio button is checked, indicesNoSNISSimOuNao keeps the value left from
            ' an earlier click.
            If naoRadioButton.Checked Then indicesNoSNISSimOuNao = "Não"
            ' Outorgado is validated as in the Indústria branch. On failure this branch clears
            ' only the result labels and keeps the other inputs.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                    MessageBox.Show("O Volume Anual de Captação Outorgado não pode ser igual a 0!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            ElseIf Not IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                ' This path does not clear medido or lançamento. The later blocks still skip
                ' because each one also requires a numeric outorgado.
                MessageBox.Show("Insira o Volume Anual de Captação Outorgado!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If

            ' A measured volume of zero is accepted. It selects the "0,00" calculation paths
            ' further down.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                volumeAnualDeCaptacaoMedido = volumeAnualDeCaptacaoMedidoTextBox.Text
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And Not IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Medido!", "Volume Anual de Captação Medido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If

            'Condições 1ª 
            '1ª esta completa, 2ª esta completa, 3ª está completa
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                ' Lançamento is parsed and bounded as in the Indústria branch. Here a failure also
                ' resets the SNIS radio buttons and the sanitation inputs.
                volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                If volumeAnualDeLancamentoOutorgadoTextBox.Text = "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Text = "0,00"
                    volumeAnualDeDiluicaoTextBox.Enabled = False
                ElseIf volumeAnualDeLancamentoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Enabled = True
                End If
                If volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoMedido Then
                    ' The cap uses medido when medido is non-zero. For example, medido 40 000 with
                    ' lançamento 45 000 arrives here.
                    MessageBox.Show("O Volume Anual de Lançamento Outorgado não pode ser maior que o Volume Anual de Captação Medido!", "Volume Anual de Lançamento Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    ' With both SNIS radio buttons unchecked, every later block that tests
                    ' simRadioButton or naoRadioButton is false. No calculation or message path
                    ' runs until the user answers again.
                    simRadioButton.Checked = False
                    naoRadioButton.Checked = False
                    consumoPerCapitaTextBox.Text = ""
                    indiceDePerdasNaDistribuicaoTextBox.Text = ""
                    indiceDePerdasNoFaturamentoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                ' This is the cap against outorgado when nothing was measured. The message path
                ' below resets the same inputs as the medido case.
                If volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoOutorgado Then
                    MessageBox.Show("O Volume Anual de Lançamento Outorgado não pode ser maior que o Volume Anual de Captação Outorgado!", "Volume Anual de Lançamento Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    simRadioButton.Checked = False
                    naoRadioButton.Checked = False
                    consumoPerCapitaTextBox.Text = ""
                    indiceDePerdasNaDistribuicaoTextBox.Text = ""
                    indiceDePerdasNoFaturamentoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                'Condições 2ª 
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And Not IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                ' Unlike the Indústria branch, a missing lançamento here also resets the SNIS
                ' answer and the per-capita and loss inputs.
                MessageBox.Show("Insira o Volume Anual de Lançamento!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                simRadioButton.Checked = False
                naoRadioButton.Checked = False
                consumoPerCapitaTextBox.Text = ""
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' This is the diluição path with no measured volume. Indisponível = lançamento +
            ' diluição, so 15 000 + 5 000 gives 20 000.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")
                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And Not IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                ' The diluição box is emptied, so every later sanitation block that tests it skips
                ' on this click.
                MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                simRadioButton.Checked = False
                naoRadioButton.Checked = False
                consumoPerCapitaTextBox.Text = ""
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' The per-capita coefficient is set only when SNIS is answered "Sim". It must run
            ' before the final calculation block, which reads coeficienteDeConsumoPerCapita. The
            ' four bands are tested in sequence, and exactly one matches a given value.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) Then
                consumoPerCapita = consumoPerCapitaTextBox.Text
                consumoPerCapitaTextBox.Text = consumoPerCapita.ToString("#,##0.00")
                ' 150 is the reference value. The band limits 300 and 450 equal 2× and 3× this
                ' reference.
                consumoPerCapitaDeReferencia = 150
                If consumoPerCapita <= 150.0 Then
                    coeficienteDeConsumoPerCapita = 1
                End If
                If 150.0 < consumoPerCapita And consumoPerCapita <= 300.0 Then
                    ' In the 150–300 band: 200 gives 1 + 200/(150×100) = 1 + 200/15 000 ≈ 1,0133.
                    coeficienteDeConsumoPerCapita = 1 + (consumoPerCapita / (consumoPerCapitaDeReferencia * 100))
                End If
                If 300.0 < consumoPerCapita And consumoPerCapita <= 3 * consumoPerCapitaDeReferencia Then
                    ' In the 300–450 band: 400 gives 1 + 400/(2×150×10) = 1 + 400/3 000 ≈ 1,1333.
                    coeficienteDeConsumoPerCapita = 1 + (consumoPerCapita / (2 * consumoPerCapitaDeReferencia * 10))
                End If
                If consumoPerCapita > 450.0 Then
                    ' Above 450: 600 gives 1 + 600/1 500 = 1,4.
                    coeficienteDeConsumoPerCapita = 1 + (consumoPerCapita / (consumoPerCapitaDeReferencia * 10))
                End If
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And Not IsNumeric(consumoPerCapitaTextBox.Text) Then
                ' A missing per-capita value also clears both loss indices, so the user re-enters
                ' them after fixing this one.
                MessageBox.Show("Insira o valor Do Consumo Per Capita!", "Consumo Per Capita", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                consumoPerCapitaTextBox.Text = ""
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) Then
                ' The distribution-loss index picks coeficienteDeGestaoOperacional from a table
                ' chosen by base year. Any base year other than 2017–2021 leaves the coefficient
                ' at its previous value.
                indiceDePerdasNaDistribuicao = indiceDePerdasNaDistribuicaoTextBox.Text
                indiceDePerdasNaDistribuicaoTextBox.Text = indiceDePerdasNaDistribuicao.ToString("#,##0.00")
                ' For 2017 and 2018, losses of ≤20, 20–30, 30–40, 40–50 and >50 map to 0,8, 0,9,
                ' 1, 1,1 and 1,2. A loss of 35 gives 1.
                If anoBaseComboBox.SelectedItem.Equals("2017") Or anoBaseComboBox.SelectedItem.Equals("2018") Then
                    If indiceDePerdasNaDistribuicao <= 20.0 Then
                        coeficienteDeGestaoOperacional = 0.8
                    End If
                    If 20.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 30 Then
                        coeficienteDeGestaoOperacional = 0.9
                    End If
                    If 30.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 40 Then
                        coeficienteDeGestaoOperacional = 1
                    End If
                    If 40.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 50 Then
                        coeficienteDeGestaoOperacional = 1.1
                    End If
                    If indiceDePerdasNaDistribuicao > 50.0 Then
                        coeficienteDeGestaoOperacional = 1.2
                    End If
                End If

                ' For 2019 and 2020 each band is one step (0,1) higher than in 2017–2018. A loss
                ' of 35 gives 1,1.
                If anoBaseComboBox.SelectedItem.Equals("2019") Or anoBaseComboBox.SelectedItem.Equals("2020") Then
                    If indiceDePerdasNaDistribuicao <= 20.0 Then
                        coeficienteDeGestaoOperacional = 0.9
                    End If
                    If 20.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 30 Then
                        coeficienteDeGestaoOperacional = 1
                    End If
                    If 30.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 40 Then
                        coeficienteDeGestaoOperacional = 1.1
                    End If
                    If 40.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 50 Then
                        coeficienteDeGestaoOperacional = 1.2
                    End If
                    If indiceDePerdasNaDistribuicao > 50.0 Then
                        coeficienteDeGestaoOperacional = 1.3
                    End If
                End If

                ' For 2021 the table rises one more step. A loss of 35 gives 1,2, and anything
                ' above 50 gives 1,4.
                If anoBaseComboBox.SelectedItem.Equals("2021") Then
                    If indiceDePerdasNaDistribuicao <= 20.0 Then
                        coeficienteDeGestaoOperacional = 1
                    End If
                    If 20.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 30 Then
                        coeficienteDeGestaoOperacional = 1.1
                    End If
                    If 30.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 40 Then
                        coeficienteDeGestaoOperacional = 1.2
                    End If
                    If 40.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 50 Then
                        coeficienteDeGestaoOperacional = 1.3
                    End If
                    If indiceDePerdasNaDistribuicao > 50.0 Then
                        coeficienteDeGestaoOperacional = 1.4
                    End If
                End If
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And Not IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) Then
                ' Only the loss boxes are cleared here. The per-capita value already accepted
                ' stays in place.
                MessageBox.Show("Insira o valor Do Índice de Perdas na Distribuição!", "Índice de Perdas na Distribuição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) And IsNumeric(indiceDePerdasNoFaturamentoTextBox.Text) Then
                'Habilita o botão
                gerarRelatorioButton.Visible = True
                ' This is the final sanitation calculation with SNIS "Sim" and no measured volume.
                ' It reads the per-capita and operational coefficients that the blocks above set
                ' on this same click.
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                indiceDePerdasNoFaturamento = indiceDePerdasNoFaturamentoTextBox.Text
                indiceDePerdasNoFaturamentoTextBox.Text = indiceDePerdasNoFaturamento.ToString("#,##0.00")
                ' For 2017 and 2018 the system-management coefficient is fixed at 1 and the
                ' billing-loss index does not affect it.
                If anoBaseComboBox.SelectedItem.Equals("2017") Or anoBaseComboBox.SelectedItem.Equals("2018") Then
                    coeficienteDeGestaoDoSistema = 1
                End If
                If anoBaseComboBox.SelectedItem.Equals("2019") Or anoBaseComboBox.SelectedItem.Equals("2020") Or anoBaseComboBox.SelectedItem.Equals("2021") Then
                    If indiceDePerdasNoFaturamento <= indiceDePerdasNaDistribuicao Then
                        coeficienteDeGestaoDoSistema = 1
                    End If
                    If indiceDePerdasNoFaturamento > indiceDePerdasNaDistribuicao Then
                        ' From 2019 on, billing losses above distribution losses raise the
                        ' coefficient by the gap divided by 50. Faturamento 40 with distribuição
                        ' 30 gives 1 + 10/50 = 1,2. If faturamento is at or below distribuição,
                        ' the coefficient stays 1.
                        coeficienteDeGestaoDoSistema = 1 + ((indiceDePerdasNoFaturamento - indiceDePerdasNaDistribuicao) / 50)
                    End If
                End If


                ' The three sanitation factors multiply together. Per capita 1, operational 1,1
                ' and system 1,2 give 1,32. With a class coefficient of 1, that becomes the
                ' captação coefficient.
                coeficienteDeEficienciaDoUsoDaAgua = coeficienteDeConsumoPerCapita * coeficienteDeGestaoOperacional * coeficienteDeGestaoDoSistema

                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua
                ' Medido is "0,00" on this path, so the ratio is 0. The zero override below then
                ' bases captação only on outorgado, and consumo on outorgado minus lançamento.
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                ' Worked example with ratio 0: outorgado 100 000 and a coefficient of 1,32 give
                ' 1×100 000 × 0,01 × 1,32 = 1 320,00.
                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) And Not IsNumeric(indiceDePerdasNoFaturamentoTextBox.Text) Then
                ' Only the billing-loss box is cleared. The distribution-loss value and its
                ' coefficient stay as set.
                MessageBox.Show("Insira o valor Do Índice de Perdas no Faturamento!", "Índice de Perdas no Faturamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                ' This is the diluição path when a volume was measured. Lançamento is bounded by
                ' medido here, not by outorgado.
                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")
                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And Not IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                ' Missing diluição also clears consumo and all three sanitation inputs, so the
                ' SNIS "Sim" chain below cannot run on stale values.
                MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                consumoPerCapitaTextBox.Text = ""
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' This repeats the per-capita bands for a non-zero medido. Only one of the two
            ' per-capita blocks runs on a click, because they require opposite medido texts.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) Then
                consumoPerCapita = consumoPerCapitaTextBox.Text
                consumoPerCapitaTextBox.Text = consumoPerCapita.ToString("#,##0.00")
                consumoPerCapitaDeReferencia = 150
                If consumoPerCapita <= 150.0 Then
                    coeficienteDeConsumoPerCapita = 1
                End If
                If 150.0 < consumoPerCapita And consumoPerCapita <= 300.0 Then
                    coeficienteDeConsumoPerCapita = 1 + (consumoPerCapita / (consumoPerCapitaDeReferencia * 100))
                End If
                If 300.0 < consumoPerCapita And consumoPerCapita <= 3 * consumoPerCapitaDeReferencia Then
                    coeficienteDeConsumoPerCapita = 1 + (consumoPerCapita / (2 * consumoPerCapitaDeReferencia * 10))
                End If
                If consumoPerCapita > 450.0 Then
                    coeficienteDeConsumoPerCapita = 1 + (consumoPerCapita / (consumoPerCapitaDeReferencia * 10))
                End If
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And Not IsNumeric(consumoPerCapitaTextBox.Text) Then
                MessageBox.Show("Insira o valor Do Consumo Per Capita!", "Consumo Per Capita", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                consumoPerCapitaTextBox.Text = ""
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If


            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) Then
                ' This repeats the base-year loss tables for the measured-volume path. The bands
                ' and values match the tables above.
                indiceDePerdasNaDistribuicao = indiceDePerdasNaDistribuicaoTextBox.Text
                indiceDePerdasNaDistribuicaoTextBox.Text = indiceDePerdasNaDistribuicao.ToString("#,##0.00")
                If anoBaseComboBox.SelectedItem.Equals("2017") Or anoBaseComboBox.SelectedItem.Equals("2018") Then
                    If indiceDePerdasNaDistribuicao <= 20.0 Then
                        coeficienteDeGestaoOperacional = 0.8
                    End If
                    If 20.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 30 Then
                        coeficienteDeGestaoOperacional = 0.9
                    End If
                    If 30.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 40 Then
                        coeficienteDeGestaoOperacional = 1
                    End If
                    If 40.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 50 Then
                        coeficienteDeGestaoOperacional = 1.1
                    End If
                    If indiceDePerdasNaDistribuicao > 50.0 Then
                        coeficienteDeGestaoOperacional = 1.2
                    End If
                End If

                If anoBaseComboBox.SelectedItem.Equals("2019") Or anoBaseComboBox.SelectedItem.Equals("2020") Then
                    If indiceDePerdasNaDistribuicao <= 20.0 Then
                        coeficienteDeGestaoOperacional = 0.9
                    End If
                    If 20.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 30 Then
                        coeficienteDeGestaoOperacional = 1
                    End If
                    If 30.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 40 Then
                        coeficienteDeGestaoOperacional = 1.1
                    End If
                    If 40.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 50 Then
                        coeficienteDeGestaoOperacional = 1.2
                    End If
                    If indiceDePerdasNaDistribuicao > 50.0 Then
                        coeficienteDeGestaoOperacional = 1.3
                    End If
                End If

                If anoBaseComboBox.SelectedItem.Equals("2021") Then
                    If indiceDePerdasNaDistribuicao <= 20.0 Then
                        coeficienteDeGestaoOperacional = 1
                    End If
                    If 20.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 30 Then
                        coeficienteDeGestaoOperacional = 1.1
                    End If
                    If 30.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 40 Then
                        coeficienteDeGestaoOperacional = 1.2
                    End If
                    If 40.0 < indiceDePerdasNaDistribuicao And indiceDePerdasNaDistribuicao <= 50 Then
                        coeficienteDeGestaoOperacional = 1.3
                    End If
                    If indiceDePerdasNaDistribuicao > 50.0 Then
                        coeficienteDeGestaoOperacional = 1.4
                    End If
                End If
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And Not IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) Then
                MessageBox.Show("Insira o valor Do Índice de Perdas na Distribuição!", "Índice de Perdas na Distribuição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                indiceDePerdasNaDistribuicaoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' This is the final calculation for SNIS "Sim" with a measured volume. The ratio is
            ' positive here, so one of the first three ladder cases applies.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) And IsNumeric(indiceDePerdasNoFaturamentoTextBox.Text) Then
                'Habilita o botão
                gerarRelatorioButton.Visible = True
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                indiceDePerdasNoFaturamento = indiceDePerdasNoFaturamentoTextBox.Text
                indiceDePerdasNoFaturamentoTextBox.Text = indiceDePerdasNoFaturamento.ToString("#,##0.00")
                If anoBaseComboBox.SelectedItem.Equals("2017") Or anoBaseComboBox.SelectedItem.Equals("2018") Then
                    coeficienteDeGestaoDoSistema = 1
                End If
                If anoBaseComboBox.SelectedItem.Equals("2019") Or anoBaseComboBox.SelectedItem.Equals("2020") Or anoBaseComboBox.SelectedItem.Equals("2021") Then
                    If indiceDePerdasNoFaturamento <= indiceDePerdasNaDistribuicao Then
                        coeficienteDeGestaoDoSistema = 1
                    End If
                    If indiceDePerdasNoFaturamento > indiceDePerdasNaDistribuicao Then
                        ' Example: faturamento 55 with distribuição 45 in 2021 gives 1 + 10/50 =
                        ' 1,2.
                        coeficienteDeGestaoDoSistema = 1 + ((indiceDePerdasNoFaturamento - indiceDePerdasNaDistribuicao) / 50)
                    End If
                End If

                ' Example: per capita 1,0133 × operational 1,3 × system 1,2 ≈ 1,5808.
                coeficienteDeEficienciaDoUsoDaAgua = coeficienteDeConsumoPerCapita * coeficienteDeGestaoOperacional * coeficienteDeGestaoDoSistema

                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                ' Worked example: outorgado 100 000, medido 90 000, ratio 0,9, coefficient 1,5:
                ' (20 000 + 72 000) × 0,01 × 1,5 = 1 380,00.
                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked And Not naoRadioButton.Checked And IsNumeric(consumoPerCapitaTextBox.Text) And IsNumeric(indiceDePerdasNaDistribuicaoTextBox.Text) And Not IsNumeric(indiceDePerdasNoFaturamentoTextBox.Text) Then
                MessageBox.Show("Insira o valor Do Índice de Perdas no Faturamento!", "Índice de Perdas no Faturamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                indiceDePerdasNoFaturamentoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' With SNIS answered "Não", the per-capita and loss inputs are skipped entirely.
            ' Efficiency is a fixed 1,2, and the block goes straight to the calculation. This
            ' block covers the case with no measured volume.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked = False And naoRadioButton.Checked Then
                'Habilita o botão
                gerarRelatorioButton.Visible = True
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ' Example: a class coefficient of 1,1 with the fixed 1,2 gives a captação and
                ' consumo coefficient of 1,32.
                coeficienteDeEficienciaDoUsoDaAgua = 1.2
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                ' Medido is zero on this path, so consumo is outorgado minus lançamento. Outorgado
                ' 100 000 with lançamento 30 000 gives 70 000.
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            End If

            ' This is the SNIS "Não" calculation when a volume was measured. It is exclusive with
            ' the block above through the medido "0,00" test.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRadioButton.Checked = False And naoRadioButton.Checked Then
                'Habilita o botão
                gerarRelatorioButton.Visible = True
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ' The fixed efficiency does not depend on the base year here. Only the ratio
                ' ladder and the volumes vary.
                coeficienteDeEficienciaDoUsoDaAgua = 1.2
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            End If
        End If
        'Irrigação
        If tipoDoUsuarioComboBox.SelectedItem.Equals("Irrigação") And classeDoCorpoHidricoComboBox.SelectedItem <> "Selecione" And anoBaseComboBox.SelectedItem <> "Selecione" Then
            ' Kcons_irrig is 0,8 as in the methodology in force; the first commit gives no
            ' rural-use coefficient, so 1 leaves the product unchanged.
            coeficienteDeConsumoDeIrrigacao = 0.8D
            coeficienteDeUsoRural = 1
            ' Outorgado is validated as in the other branches. A missing value here also resets
            ' the manejo and reservoir radio buttons.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                    MessageBox.Show("O Volume Anual de Captação Outorgado não pode ser igual a 0!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            ElseIf Not IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Outorgado!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Consumo and all four radio buttons are cleared. No manejo or reservoir block
                ' below can run until the user answers again.
                volumeAnualDeConsumoTextBox.Text = ""
                simManejoRadioButton.Checked = False
                naoManejoRadioButton.Checked = False
                simRuralRadioButton.Checked = False
                naoRuralRadioButton.Checked = False
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' Irrigation does not read lançamento or diluição. After medido, the chain goes
            ' straight to the manejo and reservoir answers.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                volumeAnualDeCaptacaoMedido = volumeAnualDeCaptacaoMedidoTextBox.Text
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And Not IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Medido!", "Volume Anual de Captação Medido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                volumeAnualDeConsumoTextBox.Text = ""
                simManejoRadioButton.Checked = False
                naoManejoRadioButton.Checked = False
                simRuralRadioButton.Checked = False
                naoRuralRadioButton.Checked = False
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            'Manejo Irrigação
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simManejoRadioButton.Checked = True And naoManejoRadioButton.Checked = False Then
                ' Answering "Sim" for irrigation management gives 0,7. Because manejo is soil ×
                ' irrigation, it scales the efficiency down by 30%.
                coeficienteDeManejoDaIrrigacao = 0.7
                ' coeficienteDeManejoDoSolo and coeficienteSistemaDeIrrigacao are set by the
                ' crop and irrigation-method combo boxes.
                coeficienteDeManejo = coeficienteDeManejoDoSolo * coeficienteDeManejoDaIrrigacao
                ' Example: system 0,9 × (soil 1 × 0,7) = 0,63.
                coeficienteDeEficienciaDoUsoDaAgua = coeficienteSistemaDeIrrigacao * coeficienteDeManejo
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simManejoRadioButton.Checked = False And naoManejoRadioButton.Checked = True Then
                ' Answering "Não" keeps irrigation management neutral at 1. Efficiency is then
                ' system × soil, for example 0,9 × 1 = 0,9.
                coeficienteDeManejoDaIrrigacao = 1
                coeficienteDeManejo = coeficienteDeManejoDoSolo * coeficienteDeManejoDaIrrigacao
                coeficienteDeEficienciaDoUsoDaAgua = coeficienteSistemaDeIrrigacao * coeficienteDeManejo
            End If


            'Reservatório Irrigação
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simRuralRadioButton.Checked = True And naoRuralRadioButton.Checked = False Then
                ' The answer is kept as text next to the coefficient. A private reservoir lowers
                ' the infrastructure factor to 0,7.
                captacaoEmReservatorioPrivadoSimOuNao = "Sim"
                coeficienteDeInfraestrutura = 0.7
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = True Then
                captacaoEmReservatorioPrivadoSimOuNao = "Não"
                ' Without a private reservoir, the infrastructure factor is 1 and the rural
                ' coefficient equals coeficienteDeUsoRural.
                coeficienteDeInfraestrutura = 1
            End If

            ' Neither reservoir answer checked: both calculation blocks below require one of them,
            ' so only this message and the reset labels result.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = False Then
                MessageBox.Show("Responda se a captação é feita em reservatório privado, marcando 'SIM! ou 'NÃO'!", "Sim ou Não", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            'CÁLCULOS
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simRuralRadioButton.Checked = True And naoRuralRadioButton.Checked = False Then
                'Habilita o botão
                gerarRelatorioButton.Enabled = True
                ' This is the calculation when the reservoir answer is "Sim". It reads the
                ' efficiency that the manejo block above set on this click.
                gerarRelatorioButton.Visible = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ' Example: usage 1 × infrastructure 0,7 gives a rural coefficient of 0,7.
                coeficienteRural = coeficienteDeUsoRural * coeficienteDeInfraestrutura
                ' Example: class 1 × efficiency 0,63 × rural 0,7 = 0,441. The same value is used
                ' for consumo below.
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua * coeficienteRural

                ' The ratio is 0 when medido is "0,00". The divisor is non-zero because the gate
                ' rejected an outorgado of "0,00".
                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    ' Irrigation consumo is a fraction of the captação volume, not captação
                    ' minus lançamento. For example, 100 000 × 0.8 = 80 000 with a consumo
                    ' coefficient of 0.8, set at the top of this branch.
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado * coeficienteDeConsumoDeIrrigacao
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    ' With a measured volume, consumo is 0,8 of medido. For example, 60 000 gives
                    ' 48 000.
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido * coeficienteDeConsumoDeIrrigacao
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                ' Example: outorgado 100 000, medido 100 000, ratio 1, coefficient 0,441: 100 000
                ' × 0,01 × 0,441 = 441,00.
                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                ' Irrigation has no discharge charge. The value is 0, so the total is captação
                ' plus consumo, and the label shows text instead of an amount.
                valorCobradoDeLancamento = 0
                ' Example total: captação 441,00 plus consumo 80 000 × 0,02 × 0,441 = 705,60 gives
                ' 1 146,60.
                resultadoDoValorCobradoDeLacamentoLabel.Text = "Sem Lançamento"
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            End If

            'Botão Gerar PDF Igual
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And metodoDeIrrigacaoComboBox.SelectedItem <> "Selecione" And tipoDeCultivoComboBox.SelectedItem <> "Selecione" And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = True Then
                'Habilita o botão
                gerarRelatorioButton.Enabled = True
                ' This is the "Não" reservoir path. The infrastructure factor is 1, so the
                ' coefficient is class × efficiency. For example, 1 × 0,9 = 0,9.
                gerarRelatorioButton.Visible = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ' coeficienteDeInfraestrutura was set to 1 by the reservoir block above on this
                ' same click. That block must stay before this one.
                coeficienteRural = coeficienteDeUsoRural * coeficienteDeInfraestrutura
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua * coeficienteRural

                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado * coeficienteDeConsumoDeIrrigacao
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido * coeficienteDeConsumoDeIrrigacao
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = 0
                resultadoDoValorCobradoDeLacamentoLabel.Text = "Sem Lançamento"
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = True Then
                ' This path is reached when "Não" is marked but the irrigation method or crop
                ' combo box is still "Selecione", because the block above needs both.
                MessageBox.Show("Insira a área do empreendimento em hectares!", "Área do Empreendimento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If
        End If
        'Outros
        If (tipoDoUsuarioComboBox.SelectedItem.Equals("Aquicultura") Or tipoDoUsuarioComboBox.SelectedItem.Equals("Criação Animal")) And classeDoCorpoHidricoComboBox.SelectedItem <> "Selecione" And anoBaseComboBox.SelectedItem <> "Selecione" Then
            ' The first commit gives neither an efficiency input nor a rural-use coefficient for
            ' these types: 1 leaves the product unchanged.
            coeficienteDeEficienciaDoUsoDaAgua = 1
            coeficienteDeUsoRural = 1
            ' This branch reads outorgado, medido, lançamento, diluição and the reservoir answer.
            ' It combines them with an efficiency of 1 set just above.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ' The same rounding applies as in the other branches: the zero test runs on the
                ' two-decimal text, so 0,004 counts as zero.
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                    MessageBox.Show("O Volume Anual de Captação Outorgado não pode ser igual a 0!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            ElseIf Not IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Outorgado!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                volumeAnualDeCaptacaoMedido = volumeAnualDeCaptacaoMedidoTextBox.Text
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And Not IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Medido!", "Volume Anual de Captação Medido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If

            'Condições 1ª 
            '1ª esta completa, 2ª esta completa, 3ª está completa
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                ' Lançamento is normalised and capped against medido, or against outorgado when
                ' medido is "0,00", as in the Indústria branch.
                volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                If volumeAnualDeLancamentoOutorgadoTextBox.Text = "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Text = "0,00"
                    volumeAnualDeDiluicaoTextBox.Enabled = False
                ElseIf volumeAnualDeLancamentoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Enabled = True
                End If
                If volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoMedido Then
                    MessageBox.Show("O Volume Anual de Lançamento Outorgado não pode ser maior que o Volume Anual de Captação Medido!", "Volume Anual de Lançamento Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    ' The reservoir answer is reset together with the volumes, so the user has to
                    ' answer it again after fixing lançamento.
                    simRuralRadioButton.Checked = False
                    naoRuralRadioButton.Checked = False
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                If volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoOutorgado Then
                    MessageBox.Show("O Volume Anual de Lançamento Outorgado não pode ser maior que o Volume Anual de Captação Outorgado!", "Volume Anual de Lançamento Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    simRuralRadioButton.Checked = False
                    naoRuralRadioButton.Checked = False
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                'Condições 2ª 
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And Not IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Lançamento!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                simRuralRadioButton.Checked = False
                naoRuralRadioButton.Checked = False
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' This diluição block does not repeat the lançamento cap. A lançamento that failed the
            ' cap was emptied above, so IsNumeric on it fails here.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")
                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And Not IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                simRuralRadioButton.Checked = False
                naoRuralRadioButton.Checked = False
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            'Reservatório
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRuralRadioButton.Checked = True And naoRuralRadioButton.Checked = False Then
                ' The reservoir answer sets both the text value and the infrastructure factor.
                ' "Sim" gives 0,7.
                captacaoEmReservatorioPrivadoSimOuNao = "Sim"
                coeficienteDeInfraestrutura = 0.7
            Else
                ' The "Não" case sits inside the Else, so it is only tested when "Sim" is not
                ' checked. It gives a factor of 1.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = True Then
                    captacaoEmReservatorioPrivadoSimOuNao = "Não"
                    coeficienteDeInfraestrutura = 1
                End If
                ' With neither answer checked, only this message runs. Both calculation blocks
                ' below require one answer.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = False Then
                    MessageBox.Show("Responda se a captação é feita em reservatório privado, marcando 'SIM! ou 'NÃO'!", "Sim ou Não", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            End If

            'Condição para o lançamento de Área
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRuralRadioButton.Checked = True And naoRuralRadioButton.Checked = False Then
                'Habilita o botão
                gerarRelatorioButton.Enabled = True
                ' This is the calculation for a private reservoir. The efficiency is 1, so the
                ' coefficient is class × 1 × 0,7. For example, a class of 1,2 gives 0,84.
                gerarRelatorioButton.Visible = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                ' coeficienteDeUsoRural was set to 1 at the top of this branch, so the rural
                ' coefficient equals the infrastructure factor.
                coeficienteRural = coeficienteDeUsoRural * coeficienteDeInfraestrutura
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua * coeficienteRural

                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                ' Unlike irrigation, consumo here is captação minus lançamento. Medido 50 000 with
                ' lançamento 10 000 gives 40 000.
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And simRuralRadioButton.Checked = True And naoRuralRadioButton.Checked = False Then
                ' Reached when "Sim" is checked but lançamento or diluição is still not numeric,
                ' because the block above also needs those.
                MessageBox.Show("Insira a área do empreendimento em hectares!", "Área do Empreendimento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            'Botão Gerar PDF Igual
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = True Then
                'Habilita o botão
                gerarRelatorioButton.Enabled = True
                ' This is the "Não" reservoir calculation. Infrastructure is 1, so the coefficient
                ' reduces to the class coefficient.
                gerarRelatorioButton.Visible = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                coeficienteRural = coeficienteDeUsoRural * coeficienteDeInfraestrutura
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua * coeficienteRural

                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                ' Example: lançamento 10 000 plus diluição 5 000 gives 15 000 × 0,001 × 0,5 =
                ' 7,50.
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And simRuralRadioButton.Checked = False And naoRuralRadioButton.Checked = True Then
                ' Reached when "Não" is checked but lançamento or diluição is not yet numeric.
                MessageBox.Show("Insira a área do empreendimento em hectares!", "Área do Empreendimento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If
        End If

        'Igual Mineração ou Igual Outros
        If (tipoDoUsuarioComboBox.SelectedItem.Equals("Mineração") Or tipoDoUsuarioComboBox.SelectedItem.Equals("Outros")) And classeDoCorpoHidricoComboBox.SelectedItem <> "Selecione" And anoBaseComboBox.SelectedItem <> "Selecione" Then
            ' The first commit gives these types no efficiency or rural coefficient: 1 leaves the
            ' product unchanged.
            coeficienteDeEficienciaDoUsoDaAgua = 1
            coeficienteRural = 1
            'Condições 1ª 
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                ' Outorgado is validated first. Failure here clears every downstream box,
                ' including medido, so the user starts the volumes again.
                volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeCaptacaoOutorgado = volumeAnualDeCaptacaoOutorgadoTextBox.Text
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                    MessageBox.Show("O Volume Anual de Captação Outorgado não pode ser igual a 0!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    ' Medido is also emptied, so the medido block below takes neither of its paths
                    ' and the chain stops here.
                    volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            ElseIf Not IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Outorgado!", "Volume Anual de Captação Outorgado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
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

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                ' A measured volume of zero is accepted and later gives a ratio of 0.
                volumeAnualDeCaptacaoMedido = volumeAnualDeCaptacaoMedidoTextBox.Text
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And Not IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Captação Medido!", "Volume Anual de Captação Medido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            'Condições 2ª 
            '1ª esta completa, 2ª esta completa, 3ª está completa
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                ' Lançamento is handled as in the other branches: zero locks diluição at "0,00",
                ' and the value is capped by medido or by outorgado.
                volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                If volumeAnualDeLancamentoOutorgadoTextBox.Text = "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Text = "0,00"
                    volumeAnualDeDiluicaoTextBox.Enabled = False
                ElseIf volumeAnualDeLancamentoOutorgadoTextBox.Text <> "0,00" Then
                    volumeAnualDeDiluicaoTextBox.Enabled = True
                End If
                If volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoMedido Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text <> "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoMedido Then
                    MessageBox.Show("O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Medido!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                If volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento <= volumeAnualDeCaptacaoOutorgado Then
                    volumeAnualDeLancamento = volumeAnualDeLancamentoOutorgadoTextBox.Text
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = volumeAnualDeLancamento.ToString("#,##0.00")
                ElseIf volumeAnualDeCaptacaoMedidoTextBox.Text = "0,00" And volumeAnualDeLancamento > volumeAnualDeCaptacaoOutorgado Then
                    MessageBox.Show("O Volume Anual de Lançamento não pode ser maior que o Volume Anual de Captação Outorgado!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualDeLancamentoOutorgadoTextBox.Text = ""
                    volumeAnualDeDiluicaoTextBox.Text = ""
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
                'Condições 3ª 
            ElseIf IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And Not IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) Then
                MessageBox.Show("Insira o Volume Anual de Lançamento!", "Volume Anual de Lançamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Desabilita o botão
                gerarRelatorioButton.Visible = False
                gerarRelatorioButton.Enabled = False
                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                'Desativar caso o usuário coloque em modo errado
                volumeAnualDeDiluicaoTextBox.Text = ""
                volumeAnualIndiponivelTextBox.Text = ""
                volumeAnualDeConsumoTextBox.Text = ""
                resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
            End If

            ' Mineração and Outros need no reservoir or efficiency input. Once diluição is
            ' numeric, this block enables the report and computes everything. The coefficient is
            ' then the class coefficient × 1 × 1.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                'habilita o botão
                gerarRelatorioButton.Visible = True
                gerarRelatorioButton.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                volumeAnualDeDiluicao = volumeAnualDeDiluicaoTextBox.Text
                volumeAnualDeDiluicaoTextBox.Text = volumeAnualDeDiluicao.ToString("#,##0.00")
                volumeAnualIndisponivel = volumeAnualDeLancamento + volumeAnualDeDiluicao
                volumeAnualIndiponivelTextBox.Text = volumeAnualIndisponivel.ToString("#,##0.00")
                ' Example: a class coefficient of 1,1 gives 1,1 for both captação and consumo.
                coeficienteDeCaptacao = coeficienteDeClasseDoCorpoHidrico * coeficienteDeEficienciaDoUsoDaAgua * coeficienteRural

                razaoVolumeMedidoXVolumeOutorgado = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                If razaoVolumeMedidoXVolumeOutorgado < 0.7 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If
                If 0.7 <= razaoVolumeMedidoXVolumeOutorgado And razaoVolumeMedidoXVolumeOutorgado < 1 Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado >= 1 Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0

                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If
                If razaoVolumeMedidoXVolumeOutorgado = 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoOutorgado - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                ElseIf razaoVolumeMedidoXVolumeOutorgado <> 0 Then
                    volumeAnualDeConsumo = volumeAnualDeCaptacaoMedido - volumeAnualDeLancamento
                    volumeAnualDeConsumoTextBox.Text = volumeAnualDeConsumo.ToString("#,##0.00")
                End If

                coeficienteDeConsumo = coeficienteDeCaptacao

                valorCobradoDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido) + (coeficienteDeDisponibilizacao * (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido))) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao)
                resultadoDoValorCobradoDeCaptacaoLabel.Text = valorCobradoDeCaptacao.ToString("R$ #,##0.00")
                valorCobradoDeConsumo = volumeAnualDeConsumo * precoPublicoUnitarioDeConsumo * coeficienteDeConsumo
                resultadoValorCobradoDeConsumoLabel.Text = valorCobradoDeConsumo.ToString("R$ #,##0.00")
                ' Example: lançamento 8 000 plus diluição 2 000 gives 10 000 × 0,001 × 0,5 = 5,00.
                valorCobradoDeLancamento = volumeAnualIndisponivel * precoPublicoUnitarioDeLancamento * coeficienteDeLancamento
                resultadoDoValorCobradoDeLacamentoLabel.Text = valorCobradoDeLancamento.ToString("R$ #,##0.00")
                valorCobradoTotal = valorCobradoDeCaptacao + valorCobradoDeConsumo + valorCobradoDeLancamento
                resultadoDoValorCobradoTotalLabel.Text = valorCobradoTotal.ToString("R$ #,##0.00")
            Else
                ' The diluição message is nested in the Else. It appears only when the earlier
                ' volumes passed and diluição alone is not numeric.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(volumeAnualDeLancamentoOutorgadoTextBox.Text) And Not IsNumeric(volumeAnualDeDiluicaoTextBox.Text) Then
                    MessageBox.Show("Insira o Volume Anual de Diluição!", "Volume Anual de Diluição", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Desabilita o botão
                    gerarRelatorioButton.Visible = False
                    gerarRelatorioButton.Enabled = False
                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                    'Desativar caso o usuário coloque em modo errado
                    volumeAnualIndiponivelTextBox.Text = ""
                    volumeAnualDeConsumoTextBox.Text = ""
                    resultadoDoValorCobradoDeCaptacaoLabel.Text = "R$ 0,00"
                    resultadoValorCobradoDeConsumoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoDeLacamentoLabel.Text = "R$ 0,00"
                    resultadoDoValorCobradoTotalLabel.Text = "R$ 0,00"
                End If
            End If
        End If
    End Sub
End Class
