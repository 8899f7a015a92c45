Partial Public Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits System.Windows.Forms.Form

    Private Sub txt_VolumeAnualCaptacao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_VolumeAnualCaptacao.KeyPress
        ' The report action is turned off before any key is filtered. As a result, a rejected key
        ' or a Ctrl+C copy also hides the report.
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        ' These control characters exit early and leave e.Handled False, so the TextBox still
        ' performs the shortcut. They must stay ahead of the digit filter, which would otherwise
        ' swallow them.
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        ' VB compares the Char with the one-letter strings by character code. Anything outside "0"
        ' to "9" is refused, except the comma and Backspace. Enter and the other control
        ' characters not listed above are also refused.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                ' The whole current text is checked, selection included. For example, "125"
                ' accepts a comma, but "12,5" refuses a second one even if the existing comma is
                ' selected for overwrite.
                If txt_VolumeAnualCaptacao.Text.Contains(",") Then
                    ' Only the duplicate comma beeps. Other refused keys are dropped silently.
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress. Only the TextBox whose text is
    ''' checked for a comma differs.
    ''' </summary>
    Private Sub txt_VolumeAnualLancado_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_VolumeAnualLancado.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_VolumeAnualLancado.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the BOD load box.
    ''' </summary>
    Private Sub txt_CargaAnualDBO_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_CargaAnualDBO.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_CargaAnualDBO.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the BOD
    ''' concentration box.
    ''' </summary>
    Private Sub txt_ConcentracaoDBO_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ConcentracaoDBO.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_ConcentracaoDBO.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the irrigation
    ''' consumption coefficient.
    ''' </summary>
    Private Sub txt_CoeficienteDeConsumoIrrigacao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_CoeficienteDeConsumoIrrigacao.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_CoeficienteDeConsumoIrrigacao.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the discharge
    ''' coefficient.
    ''' </summary>
    Private Sub txt_CoeficienteDeLancamento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_CoeficienteDeLancamento.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_CoeficienteDeLancamento.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the T multiplier
    ''' coefficient.
    ''' </summary>
    Private Sub txt_CoeficienteMultiplicadorT_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_CoeficienteMultiplicadorT.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_CoeficienteMultiplicadorT.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the withdrawal unit
    ''' price.
    ''' </summary>
    Private Sub txt_PrecoPublicoUnitarioCaptacao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_PrecoPublicoUnitarioCaptacao.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_PrecoPublicoUnitarioCaptacao.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the consumption unit
    ''' price.
    ''' </summary>
    Private Sub txt_PrecoPublicoUnitarioConsumo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_PrecoPublicoUnitarioConsumo.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_PrecoPublicoUnitarioConsumo.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This has the same rules as txt_VolumeAnualCaptacao_KeyPress, applied to the discharge unit
    ''' price.
    ''' </summary>
    Private Sub txt_PrecoPublicoUnitarioLancamento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_PrecoPublicoUnitarioLancamento.KeyPress
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False
        If Asc(e.KeyChar) = 1 Then Exit Sub 'caso seja Ctrl+A seleciona tudo
        If Asc(e.KeyChar) = 26 Then Exit Sub 'caso seja Ctrl+Z desfaz
        If Asc(e.KeyChar) = 3 Then Exit Sub 'caso seja Ctrl+C copiar
        If Asc(e.KeyChar) = 22 Then Exit Sub 'caso seja Ctrl+V colar
        If Asc(e.KeyChar) = 24 Then Exit Sub 'caso seja Ctrl+X recortar
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        Else
            'evitar mais de um ponto no textbox
            If e.KeyChar = "," Then
                If txt_PrecoPublicoUnitarioLancamento.Text.Contains(",") Then
                    Beep()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler runs both when the button is checked and when it is unchecked. It clears
    ''' whichever BOD box it disables, so a stale value never remains in the disabled box.
    ''' </summary>
    Private Sub rdbtt_CargaAnualDeDBO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbtt_CargaAnualDeDBO.CheckedChanged
        If rdbtt_CargaAnualDeDBO.Checked = True Then
            txt_CargaAnualDBO.Enabled = True
            txt_ConcentracaoDBO.Enabled = False
            ' Setting Text in code raises no KeyPress. Clearing the box here therefore leaves the
            ' report action as it was.
            txt_ConcentracaoDBO.Text = ""
        End If
        If rdbtt_CargaAnualDeDBO.Checked = False Then
            txt_CargaAnualDBO.Enabled = False
            txt_ConcentracaoDBO.Enabled = True
            ' This is the only place in this form where the load box is emptied.
            txt_CargaAnualDBO.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This sets the same Enabled states as rdbtt_CargaAnualDeDBO_CheckedChanged but clears no
    ''' text. All clearing of either BOD box is done in that other handler.
    ''' </summary>
    Private Sub rdbtt_ConcentracaoDeDBO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbtt_ConcentracaoDeDBO.CheckedChanged
        If rdbtt_ConcentracaoDeDBO.Checked = True Then
            txt_ConcentracaoDBO.Enabled = True
            txt_CargaAnualDBO.Enabled = False
        End If
        If rdbtt_ConcentracaoDeDBO.Checked = False Then
            txt_ConcentracaoDBO.Enabled = False
            txt_CargaAnualDBO.Enabled = True
        End If
    End Sub

End Class
