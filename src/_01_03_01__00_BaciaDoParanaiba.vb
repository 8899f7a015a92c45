Option Explicit On
Option Infer Off

Partial Public Class _01_03_01__00_BaciaDoParanaiba
    Inherits Form

#Region "BOTÃO DE CÁLCULO"
    ''' <summary>
    ''' Handles the calculate button. Each sector block validates in a fixed order: licensed volume,
    ''' measured volume, DBO load, then the sector's own choices. Each stage that stops shows its
    ''' message and resets the three result labels to "R$ 0,00". Later stages re-test the text boxes
    ''' instead of remembering earlier outcomes, so they depend on the formatted text each earlier
    ''' stage writes back.
    ''' </summary>
    Private Sub btt_Calcular_Click(sender As Object, e As EventArgs) Handles btt_Calcular.Click

        'Preços e coeficiente de lançamento, os mesmos da metodologia vigente
        precoPublicoUnitarioDeCaptacao = 0.01D
        precoPublicoUnitarioDeLancamento = 0.07D
        coeficienteDeLancamento = 1

#Region "IMPLEMENTEÇÃO DE REGRAS PARA CÁLCULO DA COBRANÇA - Água | Convencional"
        Dim usuario As Object = cmbx_TipoUsuario.SelectedItem


#Region "Aquicultura e Dessedentação Animal"
        ' The sector tests are grouped, so the class and base-year selections gate all three
        ' sectors. Or and And evaluate every operand, so SelectedItem must not be Nothing:
        ' Equals on it would throw before any message is shown.
        If (cmbx_TipoUsuario.SelectedItem.Equals("Aquicultura") Or
            cmbx_TipoUsuario.SelectedItem.Equals("Dessedentação Animal") Or
            cmbx_TipoUsuario.SelectedItem.Equals("Irrigação")) And cmbx_ClasseCorpoHidrico.SelectedItem <> "Selecione" And anoBaseDeProgressaoComboBox.SelectedItem <> "Selecione" Then

            'IMPLEMENTAÇÃO DE CÁLCULO PARA A CAPTAÇÃO
            'Verificação - Volume de captação outorgado não pode ser nulo ou valor não pode ser letras
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                ' IsNumeric and CType read the text with the current culture. The formatted text
                ' is then compared with the literal "0,00" here and in every later condition.
                ' These checks hold only where the culture uses a comma for decimals and a dot for
                ' grouping, so that "1.500,5" round-trips as "1.500,50".
                volumeAnualDeCaptacaoOutorgado = CType(volumeAnualDeCaptacaoOutorgadoTextBox.Text, Decimal)
                ' Writing the formatted value back matters. Any input that rounds to 0,00 at two
                ' decimals, such as 0,004, is then treated as zero, because every later check
                ' compares this text rather than the number.
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                'Verificação - Se verdadeiro - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox for diferente de "0,00"
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    'Volume anual de captação outorgado recebe o valor inserido no campo volumeAnualDeCaptacaoOutorgadoTextBox
                    volumeAnualDeCaptacaoOutorgado = CType(volumeAnualDeCaptacaoOutorgadoTextBox.Text, Decimal)
                    'Valor inserido é apresentado com a formatação "#,##0.00"
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                Else 'Verificação - Se FALSO - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox for identico a "0,00"
                    If volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                        Dim str_Msg As String = "O Volume Anual de Captação Outorgado não pode ser igual a 0!"
                        Dim str_Titulo As String = "Volume Anual de Captação Outorgado"
                        Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                        Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                        ' MessageBox.Show blocks until OK is pressed. The handler then carries on
                        ' with the resets below and with the remaining checks.
                        MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                        ' Clearing the measured volume and the DBO load and unticking both answers
                        ' forces them to be entered again after the licensed volume is corrected.
                        ' No calculation block can run on this click, because all of them require
                        ' a non-zero licensed volume.
                        volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                        cargaAnualDeDBOTextBox.Text = ""
                        simRadioButton.Checked = False
                        naoRadioButton.Checked = False
                        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                        lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    End If

                End If
            Else 'Verificação - Se FALSO - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox não for Numerica devido a presença de letras
                ' An empty box also lands here, since IsNumeric of an empty string is False.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira o Volume Anual de Captação Outorgado!"
                    Dim str_Titulo As String = "Volume Anual de Captação Outorgado"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                    cargaAnualDeDBOTextBox.Text = ""
                    simRadioButton.Checked = False
                    naoRadioButton.Checked = False
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            'Verificação - Volume de captação medido não pode ser nulo ou valor não pode ser letras
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then  'Verificação - Se TRUE - Se o campo receber um valor numerico
                'Volume de captação medido recebe o valor inserido no campo volumeAnualDeCaptacaoMedidoTextBox
                volumeAnualDeCaptacaoMedido = CType(volumeAnualDeCaptacaoMedidoTextBox.Text, Decimal)
                'Valor inserido é apresentado com a formatação "#,##0.00"
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                ' Only a non-numeric measured volume is rejected. Zero is accepted and is later
                ' priced by the ratio-zero rule.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira o Volume Anual de Captação Medido!"
                    Dim str_Titulo As String = "Volume Anual de Captação Medido"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    ' On this click every later stage is skipped, because each one requires a
                    ' numeric measured volume. Clearing the load and the answers makes the user
                    ' supply them again once the measured volume is fixed.
                    cargaAnualDeDBOTextBox.Text = ""
                    simRadioButton.Checked = False
                    naoRadioButton.Checked = False
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            ' A zero DBO load is allowed and leads to the capture-only blocks further down. A
            ' non-zero load also needs the removal efficiency to be chosen.
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) Then 'Verificação - Se TRUE - Se o campo receber um valor numerico
                'Carga anual de DBO recebe o valor inserido no campo cargaAnualDeDBOTextBox
                cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                'Valor inserido é apresentado com a formatação "#,##0.00"
                cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")

                'Verificação - Se verdadeiro - Se o valor no cargaAnualDeDBOTextBox for diferente de "0,00"
                If cargaAnualDeDBOTextBox.Text <> "0,00" Then
                    cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                    cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")
                    'Eficiência de remoção de CO_DBO fica liberado para selecionar a opção
                    eficienciaDeRemocaoCODBOComboBox.Enabled = True
                    ' Enabled was just set to True, so only the "Selecione" text decides whether
                    ' the efficiency is still missing.
                    If eficienciaDeRemocaoCODBOComboBox.Enabled = True And eficienciaDeRemocaoCODBOComboBox.Text = "Selecione" Then
                        Dim str_Msg As String = "Selecione a Eficiência de Remoção da Carga Anual de DBO!"
                        Dim str_Titulo As String = "Eficiência de Remoção de CO_DBO"
                        Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                        Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                        MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                        lbl_ValorCobradoTotal.Text = "R$ 0,00"
                        ' Unticking the reservoir answer means Sim or Não must be answered again
                        ' after the efficiency is chosen.
                        simRadioButton.Checked = False
                        naoRadioButton.Checked = False

                    End If
                End If
                'Verificação - Se FALSO - Se o valor no cargaAnualDeDBOTextBox for diferente de "0,00"
                If cargaAnualDeDBOTextBox.Text = "0,00" Then
                    'Carga anual de DBO recebe o valor inserido no campo cargaAnualDeDBOTextBox
                    cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                    'Valor inserido é apresentado com a formatação "#,##0.00"
                    cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")
                    ' A zero load disables the efficiency choice and puts it back on "Selecione".
                    ' The zero-load blocks of this sector recognise this state by testing Enabled
                    ' = False.
                    eficienciaDeRemocaoCODBOComboBox.Enabled = False
                    eficienciaDeRemocaoCODBOComboBox.Text = "Selecione"
                End If
            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                ' The earlier conditions are repeated so this message appears only when both
                ' volumes passed. Otherwise the volume messages above have already explained the
                ' stop.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira a Carga Anual de DBO!"
                    Dim str_Titulo As String = "Carga Anual de DBO"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    simRadioButton.Checked = False
                    naoRadioButton.Checked = False
                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            ' This is the full calculation for a non-zero load with an efficiency chosen and "Sim"
            ' answered. Both radio states are tested, so the result depends on exactly one answer
            ' being ticked.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
            cargaAnualDeDBOTextBox.Text <> "0,00" And
            eficienciaDeRemocaoCODBOComboBox.Text <> "Selecione") And simRadioButton.Checked = True And naoRadioButton.Checked = False Then

                coeficienteAgropecuario = 0.07
                coeficienteMultiplicadorT = coeficienteAgropecuario
                ' The sector coefficient scales the class coefficient. For example, 0.07 × 1.2 =
                ' 0.084 with "Sim", or 0.1 × 1.2 = 0.12 with "Não".
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                ' This is the measured volume divided by the licensed volume, whatever the order
                ' in the name; for example 800 / 1.000 = 0.8. The divisor cannot be zero here:
                ' every calculation block requires the licensed text to differ from "0,00", and in
                ' that case the value was re-parsed from that non-zero text.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado
                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    ' Below 70 % of the licence, the availability term (0.7 × licensed − measured)
                    ' is added. The weighted volume therefore never falls below 0.76 × licensed.
                    ' Every ratio matches at least one of the tests below, so all three weights
                    ' are always overwritten and none carries over from an earlier click.
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1 ) Then
                    ' From 70 % up to, but not including, 100 % of the licence: 20 % of the
                    ' licensed volume plus 80 % of the measured volume, with no availability term.
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    ' At or above the licensed volume, only the measured volume counts.
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' This test must stay after the three range tests. A ratio of 0 also meets the
                ' first tier (below 0.7), and only because this block runs last is a zero measured
                ' volume charged on the full licensed volume. Example: licensed 1.000 and measured
                ' 0 give 1 × 1.000 = 1.000, not the 900 the first tier would give.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                ' The weighted volume is multiplied by the unit price and by the capture
                ' coefficient. In the first tier the sum reduces to 0.9 × licensed − 0.2 ×
                ' measured. Example: licensed 1.000 and measured 500 give 200 + 400 + 1 × (700 −
                ' 500) = 800. In the second tier, measured 800 gives 200 + 640 = 840. At or above
                ' the licence, measured 1.200 gives 1.200. The tiers meet at 760 for ratio 0.7 and
                ' at 1.000 for ratio 1.
                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                ' The custom format prints "R$" literally and groups digits by the current
                ' culture. For example, 1234.5 shows as "R$ 1.234,50" under a comma-decimal
                ' culture.
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                ' The discharge charge is linear in the DBO load and does not use the volumes.
                ' With a zero load it is 0, so the total equals the capture charge.
                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                ' Reached when everything is complete except the reservoir question, with neither
                ' answer ticked. Only this message is shown, and the labels go back to zero.
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
                cargaAnualDeDBOTextBox.Text <> "0,00" And
                eficienciaDeRemocaoCODBOComboBox.Text <> "Selecione" And simRadioButton.Checked = False And naoRadioButton.Checked = False Then
                    Dim str_Msg As String = "A captação é feita em reservatório privado ou  construído com recursos próprios? 'SIM' ou 'NÃO'?!"
                    Dim str_Titulo As String = "Sim ou Não"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If



            ' Same as the "Sim" block, but "Não" raises the agricultural coefficient from 0.07 to
            ' 0.1. This block has no message branch, because the Else of the "Sim" block already
            ' covers the case where neither answer is ticked.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
            cargaAnualDeDBOTextBox.Text <> "0,00" And
            eficienciaDeRemocaoCODBOComboBox.Text <> "Selecione") And simRadioButton.Checked = False And naoRadioButton.Checked = True Then

                coeficienteAgropecuario = 0.1
                coeficienteMultiplicadorT = coeficienteAgropecuario
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado
                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            End If


            ' This is the zero-load, capture-only case. The disabled efficiency combo is what the
            ' zero-load step above leaves on this click. cargaAnualDeDBO was re-parsed from
            ' "0,00", so it holds 0 and the discharge charge comes out as 0.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
           IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
           cargaAnualDeDBOTextBox.Text = "0,00" And
           eficienciaDeRemocaoCODBOComboBox.Enabled = False) And simRadioButton.Checked = True And naoRadioButton.Checked = False Then

                coeficienteAgropecuario = 0.07
                coeficienteMultiplicadorT = coeficienteAgropecuario
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado
                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                ' In the zero-load case, a missing reservoir answer stops here with its own
                ' message.
                If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
           IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
           cargaAnualDeDBOTextBox.Text = "0,00" And
           eficienciaDeRemocaoCODBOComboBox.Enabled = False) And simRadioButton.Checked = False And naoRadioButton.Checked = False Then
                    Dim str_Msg As String = "A captação é feita em reservatório privado ou  construído com recursos próprios? 'SIM' ou 'NÃO'?!"
                    Dim str_Titulo As String = "Sim ou Não"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"

                End If
            End If

            ' This is the zero-load case with "Não", using coefficient 0.1. As in the non-zero
            ' case, no message branch is needed here.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
           IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
           cargaAnualDeDBOTextBox.Text = "0,00" And
           eficienciaDeRemocaoCODBOComboBox.Enabled = False) And simRadioButton.Checked = False And naoRadioButton.Checked = True Then

                coeficienteAgropecuario = 0.1
                coeficienteMultiplicadorT = coeficienteAgropecuario
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado
                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            End If

        End If

#End Region
#End Region

#Region "Indústria e Mineração"
        ' As above, the class and base-year selections gate both Indústria and Mineração.
        If (cmbx_TipoUsuario.SelectedItem.Equals("Indústria") Or cmbx_TipoUsuario.SelectedItem.Equals("Mineração")) And cmbx_ClasseCorpoHidrico.SelectedItem <> "Selecione" And anoBaseDeProgressaoComboBox.SelectedItem <> "Selecione" Then


            'IMPLEMENTAÇÃO DE CÁLCULO PARA A CAPTAÇÃO
            'Verificação - Volume de captação outorgado não pode ser nulo ou valor não pode ser letras
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                volumeAnualDeCaptacaoOutorgado = CType(volumeAnualDeCaptacaoOutorgadoTextBox.Text, Decimal)
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                'Verificação - Se verdadeiro - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox for diferente de "0,00"
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    'Volume anual de captação outorgado recebe o valor inserido no campo volumeAnualDeCaptacaoOutorgadoTextBox
                    volumeAnualDeCaptacaoOutorgado = CType(volumeAnualDeCaptacaoOutorgadoTextBox.Text, Decimal)
                    'Valor inserido é apresentado com a formatação "#,##0.00"
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                Else 'Verificação - Se FALSO - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox for identico a "0,00"
                    If volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                        Dim str_Msg As String = "O Volume Anual de Captação Outorgado não pode ser igual a 0!"
                        Dim str_Titulo As String = "Volume Anual de Captação Outorgado"
                        Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                        Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                        MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                        ' The Sim/Não answers are left untouched in this sector, because its
                        ' calculation does not read them.
                        volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                        cargaAnualDeDBOTextBox.Text = ""

                        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                        lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    End If

                End If
            Else 'Verificação - Se FALSO - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox não for Numerica devido a presença de letras
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira o Volume Anual de Captação Outorgado!"
                    Dim str_Titulo As String = "Volume Anual de Captação Outorgado"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                    cargaAnualDeDBOTextBox.Text = ""

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            'Verificação - Volume de captação medido não pode ser nulo ou valor não pode ser letras
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then  'Verificação - Se TRUE - Se o campo receber um valor numerico 
                'Volume de captação medido recebe o valor inserido no campo volumeAnualDeCaptacaoMedidoTextBox
                volumeAnualDeCaptacaoMedido = CType(volumeAnualDeCaptacaoMedidoTextBox.Text, Decimal)
                'Valor inserido é apresentado com a formatação "#,##0.00"
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira o Volume Anual de Captação Medido!"
                    Dim str_Titulo As String = "Volume Anual de Captação Medido"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    cargaAnualDeDBOTextBox.Text = ""

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) Then 'Verificação - Se TRUE - Se o campo receber um valor numerico 
                'Carga anual de DBO recebe o valor inserido no campo cargaAnualDeDBOTextBox
                cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                'Valor inserido é apresentado com a formatação "#,##0.00"
                cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")

                ' Both tests read the same formatted text, so exactly one of this test and the
                ' next applies.
                If cargaAnualDeDBOTextBox.Text = "0,00" Then
                    cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                    cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")

                    ' A zero load disables the efficiency choice. The zero-load calculation of
                    ' this sector then requires the efficiency to read "Selecione".
                    eficienciaDeRemocaoCODBOComboBox.Enabled = False
                    eficienciaDeRemocaoCODBOComboBox.Text = "Selecione"
                End If

                If cargaAnualDeDBOTextBox.Text <> "0,00" Then
                    cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                    cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")
                    'Eficiência de remoção de CO_DBO fica liberado para selecionar a opção
                    eficienciaDeRemocaoCODBOComboBox.Enabled = True
                    If eficienciaDeRemocaoCODBOComboBox.Enabled = True And eficienciaDeRemocaoCODBOComboBox.Text = "Selecione" Then
                        Dim str_Msg As String = "Selecione a Eficiência de Remoção da Carga Anual de DBO!"
                        Dim str_Titulo As String = "Eficiência de Remoção de CO_DBO"
                        Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                        Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                        MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                        lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    End If
                End If

            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira a Carga Anual de DBO!"
                    Dim str_Titulo As String = "Carga Anual de DBO"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If

            End If

            ' With a zero DBO load, the reutilization index is asked first. The next check
            ' requires that index to be chosen, so the two messages never appear together.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) = True And
                cargaAnualDeDBOTextBox.Text = "0,00" And  indiceDeReutilizacaoComboBox.SelectedItem = "Selecione") Then

                Dim str_Msg As String = "Selecione o Indice de Reutilização de Água!"
                Dim str_Titulo As String = "Índice de Reutilização de Água"
                Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            End If

            ' This is the second question for a zero load: the reuse-water index.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) = True And
            cargaAnualDeDBOTextBox.Text = "0,00" And indiceDeReutilizacaoComboBox.SelectedItem <> "Selecione" And indiceDeAguaDeReusoComboBox.SelectedItem = "Selecione") Then
                Dim str_Msg As String = "Selecione o Indice de Água de Reuso!"
                Dim str_Titulo As String = "Índice de Água de Reuso"
                Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            End If

            ' With a non-zero load and an efficiency chosen, the same two questions come in the
            ' same order. The efficiency itself is asked for by the earlier block while it is
            ' still on "Selecione".
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text)) = True And
            cargaAnualDeDBOTextBox.Text <> "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem <> "Selecione" And
            indiceDeReutilizacaoComboBox.SelectedItem = "Selecione" Then

                Dim str_Msg As String = "Selecione o Indice de Reutilização de Água!"
                Dim str_Titulo As String = "Índice de Reutilização de Água"
                Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"

            End If

            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
            cargaAnualDeDBOTextBox.Text <> "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem <> "Selecione" And indiceDeReutilizacaoComboBox.SelectedItem <> "Selecione" And
            indiceDeAguaDeReusoComboBox.SelectedItem = "Selecione") Then

                Dim str_Msg As String = "Selecione o Indice de Água de Reuso!"
                Dim str_Titulo As String = "Índice de Água de Reuso"
                Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            End If

            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
            cargaAnualDeDBOTextBox.Text <> "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem <> "Selecione" And
            indiceDeAguaDeReusoComboBox.SelectedItem <> "Selecione" And indiceDeReutilizacaoComboBox.SelectedItem <> "Selecione") Then

                ' The industrial coefficient is the product of the two indices; for example, 0.9 ×
                ' 0.8 = 0.72. That product is then multiplied by the class coefficient.
                coeficienteIndustrial = (indiceDeReusoDaAgua*indiceDeReutilizacao) 'Coeficiente Industrial
                coeficienteMultiplicadorT = (coeficienteIndustrial)
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                ' This is the same weighted-volume formula. Across sectors, only the capture
                ' coefficient differs.
                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            End If


            ' The zero-load industrial calculation requires the efficiency to be unselected and
            ' both indices chosen. The discharge part comes out as 0.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
           IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
           cargaAnualDeDBOTextBox.Text = "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem = "Selecione" And
           indiceDeAguaDeReusoComboBox.SelectedItem <> "Selecione" And indiceDeReutilizacaoComboBox.SelectedItem <> "Selecione") Then

                coeficienteIndustrial = (indiceDeReusoDaAgua * indiceDeReutilizacao) 'Coeficiente Industrial
                coeficienteMultiplicadorT = (coeficienteIndustrial)
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            End If

        End If
#End Region

#Region "Saneamento"
        ' Here every condition is joined by And, so Saneamento needs a water-body class and a base
        ' year before anything is validated. If none of the sector blocks matches, the handler
        ' changes nothing and the labels keep the last result.
        If cmbx_TipoUsuario.SelectedItem.Equals("Saneamento") And cmbx_ClasseCorpoHidrico.SelectedItem <> "Selecione" And anoBaseDeProgressaoComboBox.SelectedItem <> "Selecione" Then

            'IMPLEMENTAÇÃO DE CÁLCULO PARA A CAPTAÇÃO
            'Verificação - Volume de captação outorgado não pode ser nulo ou valor não pode ser letras
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) Then
                volumeAnualDeCaptacaoOutorgado = CType(volumeAnualDeCaptacaoOutorgadoTextBox.Text, Decimal)
                volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                'Verificação - Se verdadeiro - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox for diferente de "0,00"
                If volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" Then
                    'Volume anual de captação outorgado recebe o valor inserido no campo volumeAnualDeCaptacaoOutorgadoTextBox
                    volumeAnualDeCaptacaoOutorgado = CType(volumeAnualDeCaptacaoOutorgadoTextBox.Text, Decimal)
                    'Valor inserido é apresentado com a formatação "#,##0.00"
                    volumeAnualDeCaptacaoOutorgadoTextBox.Text = volumeAnualDeCaptacaoOutorgado.ToString("#,##0.00")

                Else 'Verificação - Se FALSO - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox for identico a "0,00"
                    If volumeAnualDeCaptacaoOutorgadoTextBox.Text = "0,00" Then
                        Dim str_Msg As String = "O Volume Anual de Captação Outorgado não pode ser igual a 0!"
                        Dim str_Titulo As String = "Volume Anual de Captação Outorgado"
                        Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                        Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                        MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                        volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                        cargaAnualDeDBOTextBox.Text = ""

                        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                        lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    End If

                End If
            Else 'Verificação - Se FALSO - Se o valor no volumeAnualDeCaptacaoOutorgadoTextBox não for Numerica devido a presença de letras
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira o Volume Anual de Captação Outorgado!"
                    Dim str_Titulo As String = "Volume Anual de Captação Outorgado"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    volumeAnualDeCaptacaoMedidoTextBox.Text = ""
                    cargaAnualDeDBOTextBox.Text = ""

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            'Verificação - Volume de captação medido não pode ser nulo ou valor não pode ser letras
            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) Then  'Verificação - Se TRUE - Se o campo receber um valor numerico
                'Volume de captação medido recebe o valor inserido no campo volumeAnualDeCaptacaoMedidoTextBox
                volumeAnualDeCaptacaoMedido = CType(volumeAnualDeCaptacaoMedidoTextBox.Text, Decimal)
                'Valor inserido é apresentado com a formatação "#,##0.00"
                volumeAnualDeCaptacaoMedidoTextBox.Text = volumeAnualDeCaptacaoMedido.ToString("#,##0.00")
            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira o Volume Anual de Captação Medido!"
                    Dim str_Titulo As String = "Volume Anual de Captação Medido"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    cargaAnualDeDBOTextBox.Text = ""

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If
            End If

            If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) Then
                'Carga anual de DBO recebe o valor inserido no campo cargaAnualDeDBOTextBox
                cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                'Valor inserido é apresentado com a formatação "#,##0.00"
                cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")

                If cargaAnualDeDBOTextBox.Text = "0,00" Then
                    cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                    cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")

                    eficienciaDeRemocaoCODBOComboBox.Enabled = False
                    eficienciaDeRemocaoCODBOComboBox.Text = "Selecione"
                End If


                If cargaAnualDeDBOTextBox.Text <> "0,00" Then
                    cargaAnualDeDBO = CType(cargaAnualDeDBOTextBox.Text, Decimal)
                    cargaAnualDeDBOTextBox.Text = cargaAnualDeDBO.ToString("#,##0.00")
                    'Eficiência de remoção de CO_DBO fica liberado para selecionar a opção
                    eficienciaDeRemocaoCODBOComboBox.Enabled = True
                    If eficienciaDeRemocaoCODBOComboBox.Enabled = True And eficienciaDeRemocaoCODBOComboBox.Text = "Selecione" Then
                        Dim str_Msg As String = "Selecione a Eficiência de Remoção da Carga Anual de DBO!"
                        Dim str_Titulo As String = "Eficiência de Remoção de CO_DBO"
                        Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                        Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                        MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                        lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                        lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                        lbl_ValorCobradoTotal.Text = "R$ 0,00"
                    End If
                End If

            Else 'Verificação - Se FALSO - Se o campo não receber um valor numerico devido a presença de letras
                If IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
                IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) = False Then
                    Dim str_Msg As String = "Insira a Carga Anual de DBO!"
                    Dim str_Titulo As String = "Carga Anual de DBO"
                    Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                    Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                    MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"
                End If

            End If

            ' With a zero load, only the loss-index interval is required.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) = True And
                cargaAnualDeDBOTextBox.Text = "0,00" And intervaloIndiceDePerdasComboBox.SelectedItem = "Selecione") Then

                Dim str_Msg As String = "Selecione o Intervalo do Índice de Perdas na Distribuição!"
                Dim str_Titulo As String = "Índice de Perdas na Distribuição"
                Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            End If
            ' With a non-zero load and an efficiency chosen, the loss-index interval is still
            ' required.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
            cargaAnualDeDBOTextBox.Text <> "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem <> "Selecione" And
            intervaloIndiceDePerdasComboBox.SelectedItem = "Selecione") Then

                Dim str_Msg As String = "Selecione o Intervalo do Índice de Perdas na Distribuição!"
                Dim str_Titulo As String = "Índice de Perdas na Distribuição"
                Dim botao As Object = MessageBoxButtons.OK 'apresenta somente um botão "OK"
                Dim icone As Object = MessageBoxIcon.Information 'apresenta um ícone de "Information"
                MessageBox.Show(str_Msg, str_Titulo, botao, icone)

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"
            End If

            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
            IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
            cargaAnualDeDBOTextBox.Text = "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem = "Selecione" And
            intervaloIndiceDePerdasComboBox.SelectedItem <> "Selecione") Then

                ' The multiplier is coeficienteSaneamento, which the loss-index interval combo
                ' box sets.
                coeficienteMultiplicadorT = (coeficienteSaneamento)
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                ' This is the same weighted-volume formula. With a zero load, the discharge part
                ' below is 0.
                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")

            End If


            ' This is the non-zero-load sanitation calculation. It needs the efficiency and the
            ' loss-index interval both chosen.
            If (IsNumeric(volumeAnualDeCaptacaoOutorgadoTextBox.Text) And volumeAnualDeCaptacaoOutorgadoTextBox.Text <> "0,00" And
           IsNumeric(volumeAnualDeCaptacaoMedidoTextBox.Text) And IsNumeric(cargaAnualDeDBOTextBox.Text) And
           cargaAnualDeDBOTextBox.Text <> "0,00" And eficienciaDeRemocaoCODBOComboBox.SelectedItem <> "Selecione" And
           intervaloIndiceDePerdasComboBox.SelectedItem <> "Selecione") Then

                coeficienteMultiplicadorT = (coeficienteSaneamento)
                coeficienteDeCaptacao = coeficienteMultiplicadorT * CoeficienteClasseDeCaptacao 'CoeficienteClasseDeCaptacao é o valor de cada clase de captação.
                razaoEntreVolumeOutorgadoXVolumeMedido = volumeAnualDeCaptacaoMedido / volumeAnualDeCaptacaoOutorgado

                '8.2.10.1.1 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido  < 70 % atribuindo os valores

                If (CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double) < 0.7) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 1
                End If

                '8.2.10.1.2 - Construir outro if com o valor em razaoEntreVolumeOutorgadoXVolumeMedido >= 70 % e razaoEntreVolumeOutorgadoXVolumeMedido < 100 %

                If (0.7 <= CType(razaoEntreVolumeOutorgadoXVolumeMedido, Double)) And
                    (razaoEntreVolumeOutorgadoXVolumeMedido < 1) Then
                    coeficienteDeOutorga = 0.2
                    coeficienteDeMedicao = 0.8
                    coeficienteDeDisponibilizacao = 0
                End If

                If (razaoEntreVolumeOutorgadoXVolumeMedido >= 1) Then
                    coeficienteDeOutorga = 0
                    coeficienteDeMedicao = 1
                    coeficienteDeDisponibilizacao = 0
                End If

                ' As in the first block, this must stay after the range tests.
                If (razaoEntreVolumeOutorgadoXVolumeMedido = 0) Then
                    coeficienteDeOutorga = 1
                    coeficienteDeMedicao = 0
                    coeficienteDeDisponibilizacao = 0
                End If

                valorDeCobrancaDeCaptacao = (((coeficienteDeOutorga * volumeAnualDeCaptacaoOutorgado) + (coeficienteDeMedicao * volumeAnualDeCaptacaoMedido)) + coeficienteDeDisponibilizacao *
                                             (0.7 * volumeAnualDeCaptacaoOutorgado - volumeAnualDeCaptacaoMedido)) * precoPublicoUnitarioDeCaptacao * coeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = valorDeCobrancaDeCaptacao.ToString("R$ #,##0.00")

                valorDeCobrancaDeLancamento = ((cargaAnualDeDBO * precoPublicoUnitarioDeLancamento) * coeficienteDeLancamento)
                lbl_ValorCobradoLancamento.Text = valorDeCobrancaDeLancamento.ToString("R$ #,##0.00")

                valorDeCobrancaTotal = valorDeCobrancaDeCaptacao + valorDeCobrancaDeLancamento
                lbl_ValorCobradoTotal.Text = valorDeCobrancaTotal.ToString("R$ #,##0.00")
            End If

        End If

#End Region

    End Sub
#End Region

End Class
