' Filters keystrokes in six numeric entry boxes so that each box holds only digits and at most one
' comma as the decimal separator. Any typing in these boxes also withdraws the report action. Each
' box has its own KeyPress handler with identical logic; the handlers differ only in which box's
' text they check for an existing comma. Setting e.Handled to True discards the character before
' it reaches the box. All six handlers hide and disable the same report button and menu item, so a
' keystroke in any box affects both, and a change to the accepted characters must be repeated in
' every handler to keep the boxes consistent.
Partial Public Class _01_02_01_00_MetodologiaPropostaUsoInterno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters input for volumeAnualDeCaptacaoMedidoTextBox; the handlers below repeat the same
    ''' steps for their own boxes.
    ''' </summary>
    Private Sub volumeAnualDeCaptacaoMedidoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles volumeAnualDeCaptacaoMedidoTextBox.KeyPress

        ' Runs before any filtering, so even a rejected character or one of the listed codes hides
        ' the report button and disables both report controls.
        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Select Case Asc(e.KeyChar)
            ' These five character codes match an empty case and are never marked handled, so they
            ' reach the box without going through the digit and comma filter.
            Case 1, 26, 3, 22, 24
            Case Else

                ' Rejects anything that is not a digit, comma or backspace. For example, "a" or
                ' "." is dropped without a beep. Backspace always passes, so text can still be
                ' deleted.
                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                Else
                    If e.KeyChar = "," Then
                        ' Accepts only the first comma. With "12,5" already in the box, another
                        ' comma beeps and is discarded; with "125", the comma is inserted.
                        If volumeAnualDeCaptacaoMedidoTextBox.Text.Contains(",") Then
                            Beep()
                            e.Handled = True
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same filter to volumeAnualDeLancamentoOutorgadoTextBox, checking only that box's
    ''' own text for an existing comma.
    ''' </summary>
    Private Sub volumeAnualDeLancamentoOutorgadoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles volumeAnualDeLancamentoOutorgadoTextBox.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Select Case Asc(e.KeyChar)
            Case 1, 26, 3, 22, 24
            Case Else

                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                Else
                    If e.KeyChar = "," Then
                        If volumeAnualDeLancamentoOutorgadoTextBox.Text.Contains(",") Then
                            Beep()
                            e.Handled = True
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same filter to volumeAnualDeDiluicaoTextBox, so a comma is refused only when
    ''' this box already contains one.
    ''' </summary>
    Private Sub volumeAnualDeDiluicaoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles volumeAnualDeDiluicaoTextBox.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Select Case Asc(e.KeyChar)
            Case 1, 26, 3, 22, 24
            Case Else

                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                Else
                    If e.KeyChar = "," Then
                        If volumeAnualDeDiluicaoTextBox.Text.Contains(",") Then
                            Beep()
                            e.Handled = True
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same filter to consumoPerCapitaTextBox; typing here also hides the shared report
    ''' button and disables the menu item.
    ''' </summary>
    Private Sub consumoPerCapitaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles consumoPerCapitaTextBox.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Select Case Asc(e.KeyChar)
            Case 1, 26, 3, 22, 24
            Case Else

                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                Else
                    If e.KeyChar = "," Then
                        If consumoPerCapitaTextBox.Text.Contains(",") Then
                            Beep()
                            e.Handled = True
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same filter to indiceDePerdasNaDistribuicaoTextBox, so a value such as "25,5"
    ''' can be typed but "25,5,1" cannot.
    ''' </summary>
    Private Sub indiceDePerdasNaDistribuicaoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles indiceDePerdasNaDistribuicaoTextBox.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Select Case Asc(e.KeyChar)
            Case 1, 26, 3, 22, 24
            Case Else

                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                Else
                    If e.KeyChar = "," Then
                        If indiceDePerdasNaDistribuicaoTextBox.Text.Contains(",") Then
                            Beep()
                            e.Handled = True
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same filter to indiceDePerdasNoFaturamentoTextBox, the last of the six boxes
    ''' that share the report controls.
    ''' </summary>
    Private Sub indiceDePerdasNoFaturamentoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles indiceDePerdasNoFaturamentoTextBox.KeyPress

        gerarRelatorioButton.Visible = False
        gerarRelatorioButton.Enabled = False
        arquivoGerarRelatorioToolStripMenuItem.Enabled = False

        Select Case Asc(e.KeyChar)
            Case 1, 26, 3, 22, 24
            Case Else

                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "," And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                Else
                    If e.KeyChar = "," Then
                        If indiceDePerdasNoFaturamentoTextBox.Text.Contains(",") Then
                            Beep()
                            e.Handled = True
                        End If
                    End If
                End If
        End Select

    End Sub

End Class
