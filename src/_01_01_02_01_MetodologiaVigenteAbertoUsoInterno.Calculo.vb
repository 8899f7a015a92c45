' Handles the Calcular click, turning the volume, coefficient and unit-price boxes into charged
' amounts for captação, consumo and, when there is discharge, lançamento, plus their total. Each
' box is converted to a numeric form field and rewritten in a fixed format. The work runs as
' ordered If/ElseIf pairs: each If repeats the tests of the steps before it and computes one step,
' and its ElseIf prompts for the first missing input and withdraws the report controls. Irrigation
' takes its own path and exits; other users derive consumption from discharge and, when discharge
' is nonzero, a DBO load or concentration.
Imports System.Drawing.Printing

Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Partial Public Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits Form

    'CALCULAR GERAL
    Private Sub btt_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_Calcular.Click

        ' An item must be selected before the click, because the test below calls Equals on
        ' SelectedItem. Irrigation is matched only by the exact text "Irrigação", and its whole
        ' path ends in Exit Sub. Any other selection falls through to the general path after it.
        Dim tipoUsuario = cmbx_TipoUsuario.SelectedItem

        'CASO TIPO DE USUÁRIO SEJA IRRIGAÇÃO
        If cmbx_TipoUsuario.SelectedItem.Equals("Irrigação") Then

            'FAZ CÁLCULO AUTOMÁTICO PARA VOLUME ANUAL DE CAPTAÇÃO
            If IsNumeric(txt_VolumeAnualCaptacao.Text) Then
                ' The text goes into the numeric field through Visual Basic's implicit string
                ' conversion under the current culture, and is then written back with thousands
                ' grouping and two decimals.
                VolumeAnualDeCaptacao = txt_VolumeAnualCaptacao.Text
                txt_VolumeAnualCaptacao.Text = VolumeAnualDeCaptacao.ToString("#,##0.00")
                ' The zero test compares text, so it matches only under a culture whose decimal
                ' separator is a comma. An input such as 0,004 also rounds to "0,00" and is
                ' refused. For a nonzero value the field is read again from the rounded text, so
                ' 1234,567 shows as 1.234,57 and the field becomes 1234,57, the value every later
                ' step uses.
                If txt_VolumeAnualCaptacao.Text <> "0,00" Then
                    VolumeAnualDeCaptacao = txt_VolumeAnualCaptacao.Text

                    txt_VolumeAnualCaptacao.Text = VolumeAnualDeCaptacao.ToString("#,##0.00")

                ElseIf txt_VolumeAnualCaptacao.Text = "0,00" Then
                    ' Every prompt in this method follows this pattern: message, caption, a single
                    ' OK button and the asterisk icon. MessageBox.Show is modal, so the method
                    ' waits here and then carries on with the next block.
                    Dim pergunta As String = "O Volume Anual de Captação não pode ser igual a 0!"
                    Dim titulo As String = "Volume Anual de Captação"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)

                    ' Each failing check hides the report button and disables its menu item. They
                    ' are turned back on only where a path reaches its total: here at the
                    ' consumption step, and at the two complete general paths.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False
                End If
            ElseIf txt_VolumeAnualCaptacao.Enabled And Not IsNumeric(txt_VolumeAnualCaptacao.Text) Then
                ' Reached when the volume box is not numeric. The prompt appears only while the
                ' box is enabled; a disabled, empty box passes silently, and every later
                ' irrigation step, needing a numeric volume, is skipped.
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                Dim pergunta As String = "Insira o Volume Anual de Captação!"
                Dim titulo As String = "Volume Anual de Captação"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)
            End If

            'FAZ CÁLCULO AUTOMÁTICO PARA VOLUME ANUAL DE CONSUMO (TUDO QUE FOI CAPTADO FOI CONSUMIDO)
            If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) Then
                ' From here on, each If repeats all tests of the steps before it, and each ElseIf
                ' requires those earlier inputs to be numeric. So a click prompts only for the
                ' first missing input and computes nothing past it. Visual Basic And evaluates
                ' every operand, which changes nothing here since the tests have no side effects.
                CoeficienteDeConsumoIrrigacao = txt_CoeficienteDeConsumoIrrigacao.Text
                txt_CoeficienteDeConsumoIrrigacao.Text = CoeficienteDeConsumoIrrigacao.ToString("0.00")
                ' Consumption is capture times the irrigation coefficient: capture 10.000,00 and
                ' coefficient 0,80 give 8.000,00. The product uses the coefficient at the
                ' precision typed; the box now holds it at two decimals, and that is what the next
                ' click reads back.
                VolumeAnualDeConsumo = VolumeAnualDeCaptacao * CoeficienteDeConsumoIrrigacao
                txt_VolumeAnualConsumo.Text = VolumeAnualDeConsumo.ToString("#,##0.00")
            ElseIf txt_CoeficienteDeConsumoIrrigacao.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And Not IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) Then

                Dim pergunta As String = "Insira o Coeficiente de Consumo para Irrigação!"
                Dim titulo As String = "Coeficiente de Consumo para Irrigação"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)

                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If

            If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) Then
                ' The "0.00#" format keeps a third decimal only when there is one, so t of 1,125
                ' stays 1,125 while 1,5 shows as 1,50.
                CoeficienteMultiplicadorT = txt_CoeficienteMultiplicadorT.Text

                txt_CoeficienteMultiplicadorT.Text = CoeficienteMultiplicadorT.ToString("0.00#")
            ElseIf txt_CoeficienteMultiplicadorT.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) And Not IsNumeric(txt_CoeficienteMultiplicadorT.Text) Then
                Dim pergunta As String = "Insira o Coeficiente Multiplicador t!"
                Dim titulo As String = "Coeficiente Multiplicador t"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)

                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If

            'FAZ CÁLCULO AUTOMÁTICO PARA PREÇO PÚBLICO UNITÁRIO DE CAPTAÇÃO
            If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) Then
                ' This step's test contains that of the t step above, so t is always freshly read
                ' on this click when the captação charge is computed.
                PrecoPublicoUnitarioDeCaptacao = txt_PrecoPublicoUnitarioCaptacao.Text
                txt_PrecoPublicoUnitarioCaptacao.Text = PrecoPublicoUnitarioDeCaptacao.ToString("0.00")
                ' This method does not assign CoeficienteDeCaptacaoPorClasse, so the captação
                ' coefficient depends on the value the form already holds. Example: a class factor
                ' of 1,2 and t of 1,0 give 1,2; with capture 10.000 and unit price 0,01 the charge
                ' is 10.000 × 0,01 × 1,2 = R$ 120,00.
                CoeficienteDeCaptacao = CoeficienteDeCaptacaoPorClasse * CoeficienteMultiplicadorT
                ValorCobradoDeCaptacao = VolumeAnualDeCaptacao * PrecoPublicoUnitarioDeCaptacao * CoeficienteDeCaptacao
                lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")

            ElseIf txt_PrecoPublicoUnitarioCaptacao.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) Then

                Dim pergunta As String = "Insira o Preço Público Unitário de Captação!"
                Dim titulo As String = "Preço Público Unitário de Captação"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)

                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                ' Only the captação label is cleared on this prompt; the consumption and total
                ' labels are left as they are.
                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"

            End If

            'FAZ CÁLCULO AUTOMÁTICO PARA PREÇO PÚBLICO UNITÁRIO DE CONSUMO
            If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) Then
                ' Reaching this block means the consumption and captação steps above also ran on
                ' this click, because its test contains theirs. VolumeAnualDeConsumo and
                ' ValorCobradoDeCaptacao are therefore this click's values.
                gerarRelatorioButton.Enabled = True
                gerarRelatorioButton.Visible = True

                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                arquivoGerarRelatorioToolStripMenuItem.Enabled = True
                PrecoPublicoUnitarioDeConsumo = txt_PrecoPublicoUnitarioConsumo.Text
                txt_PrecoPublicoUnitarioConsumo.Text = PrecoPublicoUnitarioDeConsumo.ToString("0.00")
                ' For irrigation the consumption coefficient is t alone, with no class factor.
                ' Example: consumption 8.000, price 0,02 and t 1,0 give R$ 160,00; with captação
                ' R$ 120,00 the total is R$ 280,00.
                CoeficienteDeConsumo = CoeficienteMultiplicadorT
                ValorCobradoDeConsumo = VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo * CoeficienteDeConsumo
                lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")

                ' Irrigation has no discharge charge, so the lançamento label shows a text instead
                ' of an amount, and the total adds only captação and consumo.
                lbl_ValorCobradoLancamento.Text = "Sem Lançamento"

                ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo
                lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")
            ElseIf txt_PrecoPublicoUnitarioConsumo.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_CoeficienteDeConsumoIrrigacao.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) Then

                ' Here all four labels are reset, so no total stays on screen while the
                ' consumption price is missing.
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"

                lbl_ValorCobradoLancamento.Text = "Sem Lançamento"

                lbl_ValorCobradoTotal.Text = "R$ 0,00"

                Dim pergunta As String = "Insira o Preço Público Unitário de Consumo!"
                Dim titulo As String = "Preço Público Unitário de Consumo"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)
            End If

            ' Leaving here keeps the irrigation path out of the general steps below, which derive
            ' consumption from capture minus discharge instead of a coefficient.
            Exit Sub
        End If

        'CASO TIPO DE USUÁRIO SEJA DIFERENTE DE IRRIGAÇÃO
        'FAZ CÁLCULO AUTOMÁTICO PARA VOLUME ANUAL DE CAPTACAO
        If IsNumeric(txt_VolumeAnualCaptacao.Text) Then
            ' Same read, format and re-read sequence as on the irrigation path. The field ends at
            ' the two-decimal value shown in the box.
            VolumeAnualDeCaptacao = txt_VolumeAnualCaptacao.Text
            txt_VolumeAnualCaptacao.Text = VolumeAnualDeCaptacao.ToString("#,##0.00")

            If txt_VolumeAnualCaptacao.Text <> "0,00" Then
                VolumeAnualDeCaptacao = txt_VolumeAnualCaptacao.Text

                txt_VolumeAnualCaptacao.Text = VolumeAnualDeCaptacao.ToString("#,##0.00")

            ElseIf txt_VolumeAnualCaptacao.Text = "0,00" Then
                Dim pergunta As String = "O Volume Anual de Captação não pode ser igual 0!"
                Dim titulo As String = "Volume Anual de Captação"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)

                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False
            End If
        ElseIf Not IsNumeric(txt_VolumeAnualCaptacao.Text) Then
            ' Unlike the irrigation path, this prompt does not depend on the volume box being
            ' enabled.
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False

            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

            Dim pergunta As String = "Insira o Volume Anual de Captação!"
            Dim titulo As String = "Volume Anual de Captação"
            Dim botao = MessageBoxButtons.OK
            Dim icone = MessageBoxIcon.Asterisk

            ' Chamada da message box
            MessageBox.Show(pergunta, titulo, botao, icone)
        End If

        'FAZ CÁLCULO AUTOMÁTICO PARA VOLUME ANUAL DE CONSUMO, FAZ CALCULO CASO HAJA LANÇAMENTO DIFERENTE DE ZERO E ATENTA PARA PREENCHIMENTO CASO VOLUME TENHA SIDO PREENCHIDO (VOLUME ANUAL DE CONSUMO = VOLUME ANUAL DE CAPTAÇÃO - VOLUME ANUAL DE LANÇAMENTO)
        If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualLancado.Text) Then
            ' Discharge is read here at the precision typed and must be strictly less than
            ' capture. Capture 10.000 with discharge 10.000 is refused, while a discharge of 4.000
            ' goes on.
            VolumeAnualDeLancamento = txt_VolumeAnualLancado.Text

            If VolumeAnualDeCaptacao <= VolumeAnualDeLancamento Then
                ' On refusal, the DBO options, the coefficients and the three prices are disabled
                ' and emptied, and every amount is reset. The rest of the form reopens only on a
                ' later click with a smaller discharge, through the zero-discharge step or the
                ' nonzero block further down.
                gerarRelatorioButton.Enabled = False
                gerarRelatorioButton.Visible = False

                arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                rdbtt_CargaAnualDeDBO.Checked = False
                rdbtt_ConcentracaoDeDBO.Checked = False

                rdbtt_CargaAnualDeDBO.Enabled = False
                rdbtt_ConcentracaoDeDBO.Enabled = False

                txt_CargaAnualDBO.Enabled = False
                txt_ConcentracaoDBO.Enabled = False
                txt_CoeficienteDeLancamento.Enabled = False
                txt_CoeficienteMultiplicadorT.Enabled = False

                txt_PrecoPublicoUnitarioCaptacao.Enabled = False
                txt_PrecoPublicoUnitarioConsumo.Enabled = False
                txt_PrecoPublicoUnitarioLancamento.Enabled = False

                ' Emptying the consumption and t boxes makes each later block fail its tests, so
                ' nothing more is computed on this click after the prompt.
                txt_VolumeAnualConsumo.Text = ""

                txt_CargaAnualDBO.Text = ""
                txt_ConcentracaoDBO.Text = ""
                txt_CoeficienteDeLancamento.Text = ""
                txt_CoeficienteMultiplicadorT.Text = ""

                txt_PrecoPublicoUnitarioCaptacao.Text = ""
                txt_PrecoPublicoUnitarioConsumo.Text = ""
                txt_PrecoPublicoUnitarioLancamento.Text = ""

                lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                lbl_ValorCobradoTotal.Text = "R$ 0,00"

                Dim pergunta As String = "O Volume Anual de Lançamento não pode ser maior ou igual que o Volume Anual de Captação!"
                Dim titulo As String = "Volume Anual de Lançamento"
                Dim botao = MessageBoxButtons.OK
                Dim icone = MessageBoxIcon.Asterisk

                ' Chamada da message box
                MessageBox.Show(pergunta, titulo, botao, icone)

            ElseIf VolumeAnualDeCaptacao > VolumeAnualDeLancamento Then

                ' Consumption is what is captured and not discharged: 10.000 − 4.000 = 6.000. The
                ' discharge box is reformatted too, which is why a typed "0" becomes "0,00" for
                ' the zero test just below.
                VolumeAnualDeLancamento = txt_VolumeAnualLancado.Text
                txt_VolumeAnualLancado.Text = VolumeAnualDeLancamento.ToString("#,##0.00")

                VolumeAnualDeConsumo = VolumeAnualDeCaptacao - VolumeAnualDeLancamento
                txt_VolumeAnualConsumo.Text = VolumeAnualDeConsumo.ToString("#,##0.00")
            End If

            ' With a positive capture, a zero discharge has already passed the branch above. This
            ' step sets the consumption to the full capture again and fixes the lançamento charge
            ' at zero.
            If txt_VolumeAnualLancado.Text = "0,00" Then
                VolumeAnualDeLancamento = txt_VolumeAnualLancado.Text
                txt_VolumeAnualLancado.Text = VolumeAnualDeLancamento.ToString("#,##0.00")

                VolumeAnualDeConsumo = VolumeAnualDeCaptacao - VolumeAnualDeLancamento
                txt_VolumeAnualConsumo.Text = VolumeAnualDeConsumo.ToString("#,##0.00")


                ' The lançamento field is zeroed and shown as R$ 0,00. The zero-discharge total
                ' further down adds only captação and consumo.
                ValorCobradoDeLancamento = 0
                lbl_ValorCobradoLancamento.Text = ValorCobradoDeLancamento.ToString("R$ #,##0.00")

                ' With zero discharge there is no load to enter, so the DBO choices, both DBO
                ' boxes and the discharge coefficient are cleared, the coefficient and the
                ' discharge price are disabled, while t and the other two prices stay open.
                rdbtt_CargaAnualDeDBO.Checked = False
                rdbtt_ConcentracaoDeDBO.Checked = False

                rdbtt_CargaAnualDeDBO.Enabled = False
                rdbtt_ConcentracaoDeDBO.Enabled = False

                txt_CargaAnualDBO.Enabled = False
                txt_ConcentracaoDBO.Enabled = False
                txt_CargaAnualDBO.Text = ""
                txt_ConcentracaoDBO.Text = ""
                txt_CoeficienteDeLancamento.Text = ""
                txt_CoeficienteDeLancamento.Enabled = False
                txt_CoeficienteMultiplicadorT.Enabled = True

                txt_PrecoPublicoUnitarioCaptacao.Enabled = True
                txt_PrecoPublicoUnitarioConsumo.Enabled = True
                txt_PrecoPublicoUnitarioLancamento.Enabled = False
            End If
        ElseIf IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And Not IsNumeric(txt_VolumeAnualLancado.Text) Then
            ' As the ElseIf of the discharge test, this prompt fires only for a numeric, nonzero
            ' capture with a non-numeric discharge box.
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False

            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

            Dim pergunta As String = "Insira o Volume Anual de Lançamento!"
            Dim titulo As String = "Volume Anual de Lançamento"
            Dim botao = MessageBoxButtons.OK
            Dim icone = MessageBoxIcon.Asterisk

            ' Chamada da message box
            MessageBox.Show(pergunta, titulo, botao, icone)
        End If


        ' This block and the next two cover the case without DBO input. They run only while
        ' neither DBO field nor the discharge coefficient holds a number, and the two that charge
        ' only at zero discharge.
        If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualLancado.Text) And Not IsNumeric(txt_CargaAnualDBO.Text) And Not IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text)) Then
            ' This block tests neither zero discharge nor consumption, so it also formats t when
            ' discharge is nonzero and no DBO value or discharge coefficient has been typed. The
            ' nonzero path then reads t again in its own step further down.
            CoeficienteMultiplicadorT = txt_CoeficienteMultiplicadorT.Text

            ' The grouped "#,##0.00#" pattern keeps up to three decimals, so 1,125 stays 1,125 and
            ' 1 becomes 1,00.
            txt_CoeficienteMultiplicadorT.Text = CoeficienteMultiplicadorT.ToString("#,##0.00#")

        ElseIf txt_CoeficienteMultiplicadorT.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text = "0,00" And Not IsNumeric(txt_CargaAnualDBO.Text) And Not IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) And Not IsNumeric(txt_CoeficienteMultiplicadorT.Text) Then

            ' While t is missing at zero discharge, the captação, consumption and total labels
            ' return to zero and the lançamento label shows the no-discharge text.
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False

            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

            lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
            lbl_ValorCobradoConsumo.Text = "R$ 0,00"
            lbl_ValorCobradoLancamento.Text = "Sem lançamento"
            lbl_ValorCobradoTotal.Text = "R$ 0,00"

            Dim pergunta As String = "Insira o Coeficiente Multiplicador t!"
            Dim titulo As String = "Coeficiente Multiplicador t"
            Dim botao = MessageBoxButtons.OK
            Dim icone = MessageBoxIcon.Asterisk

            ' Chamada da message box
            MessageBox.Show(pergunta, titulo, botao, icone)

        End If

        If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text = "0,00" And Not IsNumeric(txt_CargaAnualDBO.Text) And Not IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text)) Then

            ' This test contains that of the t block above, so CoeficienteMultiplicadorT is this
            ' click's value when the charge below is computed.
            PrecoPublicoUnitarioDeCaptacao = txt_PrecoPublicoUnitarioCaptacao.Text
            ' Unlike the other price steps, the box is rewritten with the currency pattern, so
            ' 0,01 becomes "R$ 0,01". The IsNumeric tests that follow on this click, and the
            ' conversion on the next click, read that text.
            txt_PrecoPublicoUnitarioCaptacao.Text = PrecoPublicoUnitarioDeCaptacao.ToString("R$ #,##0.00")

            ' Same captação rule as on the irrigation path: class factor 1,2 and t 1,0 give 1,2,
            ' and capture 10.000 at 0,01 gives R$ 120,00.
            CoeficienteDeCaptacao = CoeficienteDeCaptacaoPorClasse * CoeficienteMultiplicadorT
            ValorCobradoDeCaptacao = (VolumeAnualDeCaptacao * PrecoPublicoUnitarioDeCaptacao) * CoeficienteDeCaptacao
            lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")

        ElseIf txt_PrecoPublicoUnitarioCaptacao.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And Not IsNumeric(txt_CargaAnualDBO.Text) And Not IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) Then

            ' All four labels are reset while the captação price is missing, with the lançamento
            ' label set to the no-discharge text.
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False

            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

            lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
            lbl_ValorCobradoConsumo.Text = "R$ 0,00"
            lbl_ValorCobradoLancamento.Text = "Sem lançamento"
            lbl_ValorCobradoTotal.Text = "R$ 0,00"

            Dim pergunta As String = "Insira o Preço Público Unitário de Captação!"
            Dim titulo As String = "Preço Público Unitário de Captação"
            Dim botao = MessageBoxButtons.OK
            Dim icone = MessageBoxIcon.Asterisk

            ' Chamada da message box
            MessageBox.Show(pergunta, titulo, botao, icone)

        End If


        ' This test repeats the captação test above and adds the consumption price. So whenever
        ' this block runs, the captação step also ran on this click, and its charge is current for
        ' the total.
        If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text = "0,00" And Not IsNumeric(txt_CargaAnualDBO.Text) And Not IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text)) Then

            gerarRelatorioButton.Enabled = True
            gerarRelatorioButton.Visible = True

            arquivoGerarRelatorioToolStripMenuItem.Enabled = True

            PrecoPublicoUnitarioDeConsumo = txt_PrecoPublicoUnitarioConsumo.Text
            ' The consumption price box is also rewritten with the currency pattern, as the
            ' captação price was above.
            txt_PrecoPublicoUnitarioConsumo.Text = PrecoPublicoUnitarioDeConsumo.ToString("R$ #,##0.00")

            ' At zero discharge consumption equals the full capture, from the zero-discharge step.
            ' So capture 10.000, price 0,02 and t 1,0 give R$ 200,00, and with R$ 120,00 of
            ' captação the total is R$ 320,00.
            CoeficienteDeConsumo = CoeficienteMultiplicadorT
            ValorCobradoDeConsumo = (VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo) * CoeficienteDeConsumo
            lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")

            ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo
            lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")


        ElseIf txt_PrecoPublicoUnitarioCaptacao.Enabled And IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And Not IsNumeric(txt_CargaAnualDBO.Text) And Not IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) Then

            ' The captação label is not touched here, so the charge computed just above stays
            ' visible while the total is reset.
            gerarRelatorioButton.Enabled = False
            gerarRelatorioButton.Visible = False

            arquivoGerarRelatorioToolStripMenuItem.Enabled = False

            lbl_ValorCobradoConsumo.Text = "R$ 0,00"
            lbl_ValorCobradoLancamento.Text = "Sem lançamento"

            lbl_ValorCobradoTotal.Text = "R$ 0,00"

            Dim pergunta As String = "Insira o Preço Público Unitário de Consumo!"
            Dim titulo As String = "Preço Público Unitário de Consumo"
            Dim botao = MessageBoxButtons.OK
            Dim icone = MessageBoxIcon.Asterisk

            ' Chamada da message box
            MessageBox.Show(pergunta, titulo, botao, icone)

        End If


        ' Handles a nonzero discharge. The inner test admits only a discharge below capture, since
        ' an equal or larger one was refused earlier and left the form disabled.
        If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualLancado.Text)) And txt_VolumeAnualLancado.Text <> "0,00" Then
            If VolumeAnualDeCaptacao > VolumeAnualDeLancamento Then
                ' The DBO options, the discharge coefficient, t and all three prices reopen here.
                ' The two DBO boxes are not enabled by this method. The checks below expect the
                ' box of the checked option to be enabled and the other disabled.
                rdbtt_CargaAnualDeDBO.Enabled = True
                rdbtt_ConcentracaoDeDBO.Enabled = True
                txt_CoeficienteDeLancamento.Enabled = True
                txt_CoeficienteMultiplicadorT.Enabled = True
                txt_PrecoPublicoUnitarioCaptacao.Enabled = True
                txt_PrecoPublicoUnitarioConsumo.Enabled = True
                txt_PrecoPublicoUnitarioLancamento.Enabled = True

                ' With neither DBO option checked, the inputs needed later are emptied and the
                ' charges reset before the prompt.
                If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And rdbtt_CargaAnualDeDBO.Checked = False And rdbtt_ConcentracaoDeDBO.Checked = False) Then
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    ' Emptying t and the captação and consumption prices makes the captação,
                    ' consumption and lançamento charge steps below fail their tests on this
                    ' click.
                    txt_CoeficienteMultiplicadorT.Text = ""

                    txt_PrecoPublicoUnitarioCaptacao.Text = ""
                    txt_PrecoPublicoUnitarioConsumo.Text = ""

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    Dim pergunta As String = "Escolha uma opção de entrada: Carga Anual de DBO ou Concentração de DBO!"
                    Dim titulo As String = "Opção de entrada"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)

                End If

                ' Carga option: the load is typed, and the concentration is derived from it as
                ' load over discharge. Example: load 2.000 and discharge 4.000 give 0,50. The
                ' discharge text was checked against "0,00", and its value rounds to that text, so
                ' the divisor is not zero here.
                If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And rdbtt_CargaAnualDeDBO.Checked = True And txt_CargaAnualDBO.Enabled And IsNumeric(txt_CargaAnualDBO.Text) And rdbtt_ConcentracaoDeDBO.Checked = False And txt_ConcentracaoDBO.Enabled = False Then
                    CargaAnualDeDBO = txt_CargaAnualDBO.Text
                    txt_CargaAnualDBO.Text = CargaAnualDeDBO.ToString("#,##0.00")

                    ' The derived concentration is written into its box even though that box is
                    ' disabled, so both DBO boxes are numeric for the steps that follow.
                    ConcentracaoDeDBO = CargaAnualDeDBO / VolumeAnualDeLancamento
                    txt_ConcentracaoDBO.Text = ConcentracaoDeDBO.ToString("#,##0.00")
                ElseIf IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And rdbtt_CargaAnualDeDBO.Checked = True And txt_CargaAnualDBO.Enabled And Not IsNumeric(txt_CargaAnualDBO.Text) And rdbtt_ConcentracaoDeDBO.Checked = False And txt_ConcentracaoDBO.Enabled = False Then
                    ' The prompt comes only when the carga option is checked, its box is enabled
                    ' and still holds no number.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    Dim pergunta As String = "Insira a Carga Anual de DBO!"
                    Dim titulo As String = "Carga Anual de DBO"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)

                End If

                ' Concentração option: the load is derived as concentration times discharge.
                ' Example: 0,50 × 4.000 = 2.000, the load used later for the lançamento charge.
                If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And rdbtt_CargaAnualDeDBO.Checked = False And txt_CargaAnualDBO.Enabled = False And rdbtt_ConcentracaoDeDBO.Checked = True And txt_ConcentracaoDBO.Enabled And IsNumeric(txt_ConcentracaoDBO.Text)) Then
                    ConcentracaoDeDBO = txt_ConcentracaoDBO.Text
                    txt_ConcentracaoDBO.Text = ConcentracaoDeDBO.ToString("#,##0.00")
                    CargaAnualDeDBO = ConcentracaoDeDBO * VolumeAnualDeLancamento
                    txt_CargaAnualDBO.Text = CargaAnualDeDBO.ToString("#,##0.00")
                ElseIf (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And rdbtt_CargaAnualDeDBO.Checked = False And txt_CargaAnualDBO.Enabled = False And rdbtt_ConcentracaoDeDBO.Checked = True And txt_ConcentracaoDBO.Enabled And Not IsNumeric(txt_ConcentracaoDBO.Text)) Then
                    ' Mirrors the carga prompt: the concentração option is checked, its box is
                    ' enabled and it holds no number.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    Dim pergunta As String = "Insira a Concentração de DBO!"
                    Dim titulo As String = "Concentração de DBO"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)
                End If


                ' Once either option's step has filled the derived box, both DBO boxes are
                ' numeric. So from here on the tests do not depend on which option was used.
                If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) Then

                    ' The discharge coefficient is kept at the precision typed for the lançamento
                    ' charge; the box shows two decimals.
                    CoeficienteDeLancamento = txt_CoeficienteDeLancamento.Text
                    txt_CoeficienteDeLancamento.Text = CoeficienteDeLancamento.ToString("#,##0.00")

                ElseIf IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And Not IsNumeric(txt_CoeficienteDeLancamento.Text) Then
                    ' This ElseIf does not test the option buttons, which the block above has just
                    ' enabled.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    Dim pergunta As String = "Insira o Coeficiente de Lançamento!"
                    Dim titulo As String = "Coeficiente de Lançamento"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)
                End If


                ' This test contains those of the DBO and coefficient steps, so t is read only
                ' after the load and discharge coefficient are in place.
                If (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text)) Then

                    CoeficienteMultiplicadorT = txt_CoeficienteMultiplicadorT.Text
                    ' t keeps a third decimal, as the other t formats do, since the next click reads t
                    ' back from this text.
                    txt_CoeficienteMultiplicadorT.Text = CoeficienteMultiplicadorT.ToString("#,##0.00#")

                ElseIf (IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And Not IsNumeric(txt_CoeficienteMultiplicadorT.Text)) Then
                    ' Missing t here blocks the captação, consumption and lançamento steps below,
                    ' which all require a numeric t.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    Dim pergunta As String = "Insira o Coeficiente Multiplicador t!"
                    Dim titulo As String = "Coeficiente Multiplicador t"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)

                End If


                ' The t used below is the one read by the step just above on this click, because
                ' this test contains that step's test.
                If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) Then

                    PrecoPublicoUnitarioDeCaptacao = txt_PrecoPublicoUnitarioCaptacao.Text
                    txt_PrecoPublicoUnitarioCaptacao.Text = PrecoPublicoUnitarioDeCaptacao.ToString("0.00")

                    ' Same captação rule as on the other paths: capture 10.000 at 0,01 with class
                    ' factor 1,2 and t 1,0 gives R$ 120,00.
                    CoeficienteDeCaptacao = CoeficienteDeCaptacaoPorClasse * CoeficienteMultiplicadorT
                    ValorCobradoDeCaptacao = (VolumeAnualDeCaptacao * PrecoPublicoUnitarioDeCaptacao) * CoeficienteDeCaptacao
                    lbl_ValorCobradoCaptacao.Text = ValorCobradoDeCaptacao.ToString("R$ #,##0.00")

                ElseIf IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) Then
                    ' All four labels are reset while the captação price is missing.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    lbl_ValorCobradoCaptacao.Text = "R$ 0,00"
                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    Dim pergunta As String = "Insira o Preço Público Unitário de Captação!"
                    Dim titulo As String = "Preço Público Unitário de Captação"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)

                End If


                If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) Then

                    PrecoPublicoUnitarioDeConsumo = txt_PrecoPublicoUnitarioConsumo.Text
                    txt_PrecoPublicoUnitarioConsumo.Text = PrecoPublicoUnitarioDeConsumo.ToString("0.00")

                    ' Here consumption is capture minus discharge from the earlier step: 6.000 ×
                    ' 0,02 × t 1,0 = R$ 120,00.
                    CoeficienteDeConsumo = CoeficienteMultiplicadorT
                    ValorCobradoDeConsumo = (VolumeAnualDeConsumo * PrecoPublicoUnitarioDeConsumo) * CoeficienteDeConsumo
                    lbl_ValorCobradoConsumo.Text = ValorCobradoDeConsumo.ToString("R$ #,##0.00")

                ElseIf IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) Then
                    ' The captação label keeps the charge computed above; only the consumption,
                    ' lançamento and total labels are reset.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    lbl_ValorCobradoConsumo.Text = "R$ 0,00"
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    Dim pergunta As String = "Insira o Preço Público Unitário de Consumo!"
                    Dim titulo As String = "Preço Público Unitário de Consumo"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)
                End If


                ' This test contains those of the captação and consumption steps, so both charges
                ' in the total were computed on this click. This is the only place on the
                ' nonzero-discharge path where the report controls come back.
                If IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And rdbtt_CargaAnualDeDBO.Enabled And rdbtt_ConcentracaoDeDBO.Enabled And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) And IsNumeric(txt_PrecoPublicoUnitarioLancamento.Text) Then
                    gerarRelatorioButton.Visible = True
                    gerarRelatorioButton.Enabled = True

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = True

                    ' The unit price is kept at the precision typed for the charge; the box shows
                    ' two decimals.
                    PrecoPublicoUnitarioDeLancamento = txt_PrecoPublicoUnitarioLancamento.Text
                    txt_PrecoPublicoUnitarioLancamento.Text = PrecoPublicoUnitarioDeLancamento.ToString("0.00")

                    ' The lançamento charge is load × unit price × discharge coefficient, with no
                    ' t factor. CargaAnualDeDBO is the value set by the carga or concentração step
                    ' above on this click when one of them ran. Example: 2.000 × 0,10 × 1,0 = R$
                    ' 200,00.
                    ValorCobradoDeLancamento = (CargaAnualDeDBO * PrecoPublicoUnitarioDeLancamento) * CoeficienteDeLancamento
                    lbl_ValorCobradoLancamento.Text = ValorCobradoDeLancamento.ToString("R$ #,##0.00")

                    ' Example total: R$ 120,00 captação + R$ 120,00 consumo + R$ 200,00 lançamento
                    ' = R$ 440,00.
                    ValorCobradoTotal = ValorCobradoDeCaptacao + ValorCobradoDeConsumo + ValorCobradoDeLancamento
                    lbl_ValorCobradoTotal.Text = ValorCobradoTotal.ToString("R$ #,##0.00")

                ElseIf IsNumeric(txt_VolumeAnualCaptacao.Text) And txt_VolumeAnualCaptacao.Text <> "0,00" And IsNumeric(txt_VolumeAnualConsumo.Text) And IsNumeric(txt_VolumeAnualLancado.Text) And txt_VolumeAnualLancado.Text <> "0,00" And VolumeAnualDeCaptacao > VolumeAnualDeLancamento And IsNumeric(txt_CargaAnualDBO.Text) And IsNumeric(txt_ConcentracaoDBO.Text) And IsNumeric(txt_CoeficienteDeLancamento.Text) And IsNumeric(txt_CoeficienteMultiplicadorT.Text) And IsNumeric(txt_PrecoPublicoUnitarioCaptacao.Text) And IsNumeric(txt_PrecoPublicoUnitarioConsumo.Text) And Not IsNumeric(txt_PrecoPublicoUnitarioLancamento.Text) Then
                    ' This prompt needs every other input numeric, so it fires only when the
                    ' lançamento price alone is missing.
                    gerarRelatorioButton.Enabled = False
                    gerarRelatorioButton.Visible = False

                    arquivoGerarRelatorioToolStripMenuItem.Enabled = False

                    ' Only the lançamento and total labels are reset, so the captação and
                    ' consumption charges from the steps above stay visible.
                    lbl_ValorCobradoLancamento.Text = "R$ 0,00"
                    lbl_ValorCobradoTotal.Text = "R$ 0,00"

                    Dim pergunta As String = "Insira o Preço Público Unitário de Lançamento!"
                    Dim titulo As String = "Preço Público Unitário de Lançamento"
                    Dim botao = MessageBoxButtons.OK
                    Dim icone = MessageBoxIcon.Asterisk

                    ' Chamada da message box
                    MessageBox.Show(pergunta, titulo, botao, icone)
                End If

            End If
        End If

    End Sub

End Class
