' Builds a one-page A4 PDF that summarises the current water-charge simulation when the report
' button is clicked, and saves it to a path the user picks. The single click handler branches on
' the selected user type. For irrigation, the discharge rows show fixed text and the discharge
' coefficient and price are literals. Every other type prints the form's discharge inputs and the
' shared discharge members. Both branches run the same sequence: ask for a path, create document
' and page, draw header image, box outlines, titles, three labelled sections and footer, then
' save. Nothing is calculated here; every figure is read from the form's controls and members as
' they stand at click time.
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Partial Public Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two branches repeat the same drawing steps with identical coordinates, so any layout
    ''' change has to be made in both to keep the irrigation and general reports aligned. The
    ''' handler only reads control text and members and never writes back to the form, apart from
    ''' focusing the type combo when no path is chosen.
    ''' </summary>
    Private Sub gerarRelatorioButton_Click(sender As Object, e As EventArgs) Handles gerarRelatorioButton.Click
        ' GERAÇÃO DE RELATÓRIO PARA IRRIGAÇÃO, INDEPENDENTE DE OUTRAS CLASSES DE USO
        If cmbx_TipoUsuario.SelectedItem = "Irrigação" Then

            ' A new dialog is created on every click, so the suggested name and timestamp are
            ' rebuilt each time rather than reused from a previous save.
            Dim sfdButton As New SaveFileDialog

            ' The name joins the user type, a fixed label and an unpadded timestamp. For example,
            ' at 9:05:07 the time part reads 9h5min7s, and day, month and year are likewise
            ' unpadded and joined by dots. Each part reads DateTime.Now separately, so the parts
            ' come from consecutive clock reads.
            sfdButton.FileName = cmbx_TipoUsuario.Text & "_" & "Uso.Interno_Metodologia.Vigente(Parâmetros.Predefinidos)_" & DateTime.Now.Day & "." & DateTime.Now.Month & "." & DateTime.Now.Year & "_" & DateTime.Now.Hour & "h" & DateTime.Now.Minute & "min" & DateTime.Now.Second & "s"
            ' With a single PDF filter, the dialog lists only .pdf files and adds that extension
            ' when the typed name has none.
            sfdButton.Filter = "Arquivo PDF (*.pdf)|*.pdf"
            ' Restoring the directory puts the process's current directory back after the dialog
            ' closes. The relative Cabeca.jpg path opened below is therefore not resolved against
            ' the folder the user browsed to.
            sfdButton.RestoreDirectory = True

            ' Cancelling blanks the file name, so the empty check below covers both cancel and a
            ' missing path.
            If sfdButton.ShowDialog() <> DialogResult.OK Then sfdButton.FileName = ""

            ' From here on, the chosen path is the only link to the dialog. An empty value means
            ' no report is written.
            Dim endereço As String = sfdButton.FileName

            ' Only a non-empty path leads to building the PDF. Otherwise the else arm returns
            ' focus to the user type combo and nothing is written.
            If endereço <> "" Then

                ' A fresh document is created per click; nothing is kept between reports.
                Dim documentoPDF As New PdfDocument()

                ' These Info fields become the PDF's document properties and do not appear on the
                ' page itself.
                documentoPDF.Info.Title = "Criado por Fulano Exemplo"
                documentoPDF.Info.Author = "Exemplo Consultoria"
                documentoPDF.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
                ' The creation date is the moment of the click, not the moment of the save.
                documentoPDF.Info.CreationDate = DateTime.Now
                documentoPDF.Info.Subject = "Simulando valores de cobrança pelo uso da água"

                ' The report always has exactly one page; every element below is drawn on it.
                Dim paginaPDF As PdfPage = documentoPDF.AddPage

                ' Page size and orientation are set before XGraphics.FromPdfPage. This makes the
                ' drawing surface and the paginaPDF.Width and Height values used throughout the
                ' layout those of A4 portrait, roughly 595.3 by 841.9 points.
                paginaPDF.Size = PdfSharp.PageSize.A4

                paginaPDF.Orientation = PdfSharp.PageOrientation.Portrait

                ' Drawing coordinates are in points, with the origin at the top-left corner and y
                ' growing downward. Every position below follows that convention.
                Dim graficoPDF As XGraphics = XGraphics.FromPdfPage(paginaPDF)

                ' The header image is opened inside Using so the image file is released as soon as
                ' it has been drawn. If the file is missing, the exception escapes the handler
                ' before anything is saved.
                Using imagemCabecalho As XImage = XImage.FromFile("Cabeca.jpg")
                    ' The image starts 28.35 points, about 1 cm, below the top edge. It spans the
                    ' full page width of 595.275 points and is 60 points tall, stretched to that
                    ' box whatever its own size.
                    graficoPDF.DrawImage(imagemCabecalho, 0, 28.35, 595.275, 60)
                End Using

                'QUADRO COM CONTORNO

                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 158), New Point(498, 158))
                ' Each box is 400 points wide, from x 98 to 498, which centres it on the page:
                ' (595.275 − 400) / 2 ≈ 97.6. In the first box, the top edge at 158 and this line
                ' at 178 enclose a 20-point title band. The bottom edge is at 320, and the two
                ' verticals close the sides.
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 178), New Point(498, 178))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 320), New Point(498, 320))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 158), New Point(98, 320))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(498, 158), New Point(498, 320))

                ' The second box uses the same pattern, moved down to 358–540, with its title band
                ' ending at 378. It is taller so it can hold the seven parameter rows.
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 358), New Point(498, 358))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 378), New Point(498, 378))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 540), New Point(498, 540))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 358), New Point(98, 540))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(498, 358), New Point(498, 540))

                ' The third box spans 578–680 and holds the four charge rows under its 578–598
                ' title band.
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 578), New Point(498, 578))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 598), New Point(498, 598))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 680), New Point(498, 680))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 578), New Point(98, 680))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(498, 578), New Point(498, 680))

                ' Body rows use 12-point Calibri, and section titles reuse the same size in bold.
                ' If the font is not installed, PdfSharp has to substitute or fail, so the look of
                ' the report depends on the machine.
                Dim fonteTexto As XFont = New XFont("Calibri", 12)
                Dim fonteTextoNegrito As XFont = New XFont("Calibri", 12, XFontStyle.Bold)
                Dim fonteTitulo As XFont = New XFont("Calibri", 14, XFontStyle.Bold)

                ' The title is centred in a page-sized rectangle shifted up by 310 points. Its
                ' vertical centre lands at −310 + 841.89 / 2 ≈ 111, just below the 88-point bottom
                ' of the header image.
                graficoPDF.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTitulo, XBrushes.Black, New XRect(0, -310, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.Center)

                ' With the same centring and a 20-point smaller shift, the subtitle sits at about
                ' y 131, one line under the title and above the first box at 158.
                graficoPDF.DrawString("(Uso Interno - Metodologia Vigente - Parâmetros Predefinidos)", fonteTitulo, XBrushes.Black, New XRect(0, -290, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.Center)

                ' DADOS DO EMPREENDIMENTO

                graficoPDF.DrawString("Dados do Empreendimento", fonteTextoNegrito, XBrushes.Black, New XRect(225.638, 160, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' Labels start at x 102.638, about 4.6 points inside the box edge at 98. Rows
                ' advance 20 points at a time from 180 to 300, so the last row's text ends before
                ' the bottom edge at 320.
                graficoPDF.DrawString("Tipo de uso:", fonteTexto, XBrushes.Black, New XRect(102.638, 180, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' First-section values use a column at x 362.638, and the Text property is printed
                ' verbatim, so an empty combo prints nothing.
                graficoPDF.DrawString(cmbx_TipoUsuario.Text, fonteTexto, XBrushes.Black, New XRect(362.638, 180, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Classe:", fonteTexto, XBrushes.Black, New XRect(102.638, 200, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(cmbx_ClasseCorpoHidrico.Text, fonteTexto, XBrushes.Black, New XRect(362.638, 200, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Volume Anual de Captação (Qcap):", fonteTexto, XBrushes.Black, New XRect(102.638, 220, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The unit is appended to the raw text box content, so whatever the user typed,
                ' including nothing, is printed followed by the unit.
                graficoPDF.DrawString(txt_VolumeAnualCaptacao.Text & " m³/ano", fonteTexto, XBrushes.Black, New XRect(362.638, 220, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Volume Anual de Consumo (Qcons):", fonteTexto, XBrushes.Black, New XRect(102.638, 240, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(txt_VolumeAnualConsumo.Text & " m³/ano", fonteTexto, XBrushes.Black, New XRect(362.638, 240, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Volume Anual de Lançamento (Qlanç):", fonteTexto, XBrushes.Black, New XRect(102.638, 260, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' For irrigation, the three discharge-related rows always show this fixed text,
                ' whatever is in the discharge inputs.
                graficoPDF.DrawString("Sem lançamento", fonteTexto, XBrushes.Black, New XRect(362.638, 260, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Carga Anual de DBO (CO_DBO):", fonteTexto, XBrushes.Black, New XRect(102.638, 280, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Sem lançamento", fonteTexto, XBrushes.Black, New XRect(362.638, 280, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Concentração de DBO (C_DBO):", fonteTexto, XBrushes.Black, New XRect(102.638, 300, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Sem lançamento", fonteTexto, XBrushes.Black, New XRect(362.638, 300, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' VALOR DOS PARÂMETROS

                graficoPDF.DrawString("Valores dos Parâmetros", fonteTextoNegrito, XBrushes.Black, New XRect(237.638, 360, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' The parameter section uses a wider value column at x 412.638, so the longer
                ' labels such as the consumption coefficient label have room.
                graficoPDF.DrawString("Coeficiente de Captação (Kcap):", fonteTexto, XBrushes.Black, New XRect(102.638, 380, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The coefficient members are printed as whatever text they yield at click time,
                ' without formatting here. Their values must be set before the button is clicked.
                graficoPDF.DrawString(CoeficienteDeCaptacao, fonteTexto, XBrushes.Black, New XRect(412.638, 380, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The class and Kt rows are indented 10 points further, to 112.638, with a leading
                ' dash, so they read as factors listed under Kcap.
                graficoPDF.DrawString("- Coeficiente de Classe (Kclasse):", fonteTexto, XBrushes.Black, New XRect(112.638, 400, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteDeCaptacaoPorClasse, fonteTexto, XBrushes.Black, New XRect(412.638, 400, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("- Coeficiente Multiplicador t (Kt):", fonteTexto, XBrushes.Black, New XRect(112.638, 420, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteMultiplicadorT, fonteTexto, XBrushes.Black, New XRect(412.638, 420, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' Irrigation prints the consumption coefficient member specific to irrigation. The
                ' general branch prints CoeficienteDeConsumo instead.
                graficoPDF.DrawString("Coeficiente de Consumo para Irrigação (Kcons_irrig):", fonteTexto, XBrushes.Black, New XRect(102.638, 440, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteDeConsumoIrrigacao, fonteTexto, XBrushes.Black, New XRect(412.638, 440, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto, XBrushes.Black, New XRect(102.638, 460, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' For irrigation, the discharge coefficient is fixed text rather than a member
                ' value.
                graficoPDF.DrawString("1", fonteTexto, XBrushes.Black, New XRect(412.638, 460, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto, XBrushes.Black, New XRect(102.638, 480, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' Each price is followed by its unit. The member itself is printed without
                ' rounding or currency formatting.
                graficoPDF.DrawString(PrecoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto, XBrushes.Black, New XRect(412.638, 480, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto, XBrushes.Black, New XRect(102.638, 500, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(PrecoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto, XBrushes.Black, New XRect(412.638, 500, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto, XBrushes.Black, New XRect(102.638, 520, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' In the irrigation branch, the discharge unit price is this literal, comma
                ' decimal included. The general branch prints PrecoPublicoUnitarioDeLancamento
                ' instead.
                graficoPDF.DrawString("0,07 R$/Kg", fonteTexto, XBrushes.Black, New XRect(412.638, 520, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' VALOR DE COBRANÇA

                graficoPDF.DrawString("Valores Anuais de Cobrança", fonteTextoNegrito, XBrushes.Black, New XRect(227.638, 580, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The report recomputes nothing: every charge is copied from the form's result
                ' labels exactly as they are displayed, at x 402.638.
                graficoPDF.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto, XBrushes.Black, New XRect(102.638, 600, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoCaptacao.Text, fonteTexto, XBrushes.Black, New XRect(402.638, 600, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Valor Anual de Cobrança pelo Consumo:", fonteTexto, XBrushes.Black, New XRect(102.638, 620, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoConsumo.Text, fonteTexto, XBrushes.Black, New XRect(402.638, 620, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto, XBrushes.Black, New XRect(102.638, 640, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoLancamento.Text, fonteTexto, XBrushes.Black, New XRect(402.638, 640, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The total row repeats the bold font of the section titles so it stands out from
                ' the three component rows above it.
                graficoPDF.DrawString("Valor Anual de Cobrança Total:", fonteTextoNegrito, XBrushes.Black, New XRect(102.638, 660, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoTotal.Text, fonteTextoNegrito, XBrushes.Black, New XRect(402.638, 660, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                'RODAPÉ

                graficoPDF.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & DateTime.Now.ToShortDateString() & " às " & DateTime.Now.Hour & "h" & DateTime.Now.Minute & "min.", fonteTexto, XBrushes.Black, New XRect(0, 813.54, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopCenter)

                ' The footer just drawn sits at 813.54 = 841.89 − 28.35, about 1 cm above the
                ' bottom edge, centred horizontally; its date follows the machine's short date
                ' format. Saving happens only after every element is drawn, so a failure in any
                ' earlier step, such as the header image, leaves no file behind.
                documentoPDF.Save(endereço)

            Else : cmbx_TipoUsuario.Focus()

            End If

            'ANALOGIA PARA OUTRAS CLASSES DE USO, COM EXCEÇÃO DA IRRIGAÇÃO

        Else

            ' General branch for every type except irrigation. The dialog, naming and path
            ' handling match the irrigation branch step for step.
            Dim sfdButton As New SaveFileDialog

            sfdButton.FileName = cmbx_TipoUsuario.Text & "_" & "Uso.Interno_Metodologia.Vigente(Parâmetros.Predefinidos)_" & DateTime.Now.Day & "." & DateTime.Now.Month & "." & DateTime.Now.Year & "_" & DateTime.Now.Hour & "h" & DateTime.Now.Minute & "min" & DateTime.Now.Second & "s"
            sfdButton.Filter = "Arquivo PDF (*.pdf)|*.pdf"
            sfdButton.RestoreDirectory = True

            ' Any result other than OK empties the name, and the emptiness test below then skips
            ' the report.
            If sfdButton.ShowDialog() <> DialogResult.OK Then sfdButton.FileName = ""

            Dim endereço As String = sfdButton.FileName

            ' An empty path skips the whole report and returns focus to the type combo, as in the
            ' irrigation branch.
            If endereço <> "" Then

                Dim documentoPDF As New PdfDocument()

                documentoPDF.Info.Title = "Criado por Fulano Exemplo"
                documentoPDF.Info.Author = "Exemplo Consultoria"
                documentoPDF.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
                documentoPDF.Info.CreationDate = DateTime.Now
                documentoPDF.Info.Subject = "Simulando valores de cobrança pelo uso da água"

                Dim paginaPDF As PdfPage = documentoPDF.AddPage

                paginaPDF.Size = PdfSharp.PageSize.A4

                paginaPDF.Orientation = PdfSharp.PageOrientation.Portrait

                ' Coordinates, fonts and box geometry below are identical to the irrigation
                ' branch, so both reports share one layout.
                Dim graficoPDF As XGraphics = XGraphics.FromPdfPage(paginaPDF)

                Using imagemCabecalho As XImage = XImage.FromFile("Cabeca.jpg")
                    graficoPDF.DrawImage(imagemCabecalho, 0, 28.35, 595.275, 60)
                End Using

                'QUADRO COM CONTORNO

                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 158), New Point(498, 158))
                ' Same three outlined boxes as the irrigation branch: 158–320, 358–540 and
                ' 578–680, each 400 points wide.
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 178), New Point(498, 178))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 320), New Point(498, 320))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 158), New Point(98, 320))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(498, 158), New Point(498, 320))

                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 358), New Point(498, 358))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 378), New Point(498, 378))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 540), New Point(498, 540))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 358), New Point(98, 540))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(498, 358), New Point(498, 540))

                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 578), New Point(498, 578))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 598), New Point(498, 598))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 680), New Point(498, 680))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(98, 578), New Point(98, 680))
                graficoPDF.DrawLine(New XPen(XColor.FromArgb(0, 0, 0)), New Point(498, 578), New Point(498, 680))

                Dim fonteTexto As XFont = New XFont("Calibri", 12)
                Dim fonteTextoNegrito As XFont = New XFont("Calibri", 12, XFontStyle.Bold)
                Dim fonteTitulo As XFont = New XFont("Calibri", 14, XFontStyle.Bold)

                graficoPDF.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTitulo, XBrushes.Black, New XRect(0, -310, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.Center)

                graficoPDF.DrawString("(Uso Interno - Metodologia Vigente - Parâmetros Predefinidos)", fonteTitulo, XBrushes.Black, New XRect(0, -290, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.Center)

                ' DADOS DO EMPREENDIMENTO

                graficoPDF.DrawString("Dados do Empreendimento", fonteTextoNegrito, XBrushes.Black, New XRect(225.638, 160, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' Rows again step 20 points from y 180, with labels at 102.638 and values at
                ' 362.638.
                graficoPDF.DrawString("Tipo de uso:", fonteTexto, XBrushes.Black, New XRect(102.638, 180, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(cmbx_TipoUsuario.Text, fonteTexto, XBrushes.Black, New XRect(362.638, 180, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Classe:", fonteTexto, XBrushes.Black, New XRect(102.638, 200, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(cmbx_ClasseCorpoHidrico.Text, fonteTexto, XBrushes.Black, New XRect(362.638, 200, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Volume Anual de Captação (Qcap):", fonteTexto, XBrushes.Black, New XRect(102.638, 220, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(txt_VolumeAnualCaptacao.Text & " m³/ano", fonteTexto, XBrushes.Black, New XRect(362.638, 220, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Volume Anual de Consumo (Qcons):", fonteTexto, XBrushes.Black, New XRect(102.638, 240, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(txt_VolumeAnualConsumo.Text & " m³/ano", fonteTexto, XBrushes.Black, New XRect(362.638, 240, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Volume Anual de Lançamento (Qlanç):", fonteTexto, XBrushes.Black, New XRect(102.638, 260, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' Unlike irrigation, the discharge volume, BOD load and BOD concentration rows
                ' print the user's text box contents with their units.
                graficoPDF.DrawString(txt_VolumeAnualLancado.Text & " m³/ano", fonteTexto, XBrushes.Black, New XRect(362.638, 260, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Carga Anual de DBO (CO_DBO):", fonteTexto, XBrushes.Black, New XRect(102.638, 280, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The load is printed with Kg/ano and the concentration with Kg/m³, appended to
                ' whatever the text boxes hold.
                graficoPDF.DrawString(txt_CargaAnualDBO.Text & " Kg/ano", fonteTexto, XBrushes.Black, New XRect(362.638, 280, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Concentração de DBO (C_DBO):", fonteTexto, XBrushes.Black, New XRect(102.638, 300, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(txt_ConcentracaoDBO.Text & " Kg/m³", fonteTexto, XBrushes.Black, New XRect(362.638, 300, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' VALOR DOS PARÂMETROS

                graficoPDF.DrawString("Valores dos Parâmetros", fonteTextoNegrito, XBrushes.Black, New XRect(237.638, 360, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                graficoPDF.DrawString("Coeficiente de Captação (Kcap):", fonteTexto, XBrushes.Black, New XRect(102.638, 380, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteDeCaptacao, fonteTexto, XBrushes.Black, New XRect(412.638, 380, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("- Coeficiente de Classe (Kclasse):", fonteTexto, XBrushes.Black, New XRect(112.638, 400, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteDeCaptacaoPorClasse, fonteTexto, XBrushes.Black, New XRect(412.638, 400, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("- Coeficiente Multiplicador t (Kt):", fonteTexto, XBrushes.Black, New XRect(112.638, 420, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteMultiplicadorT, fonteTexto, XBrushes.Black, New XRect(412.638, 420, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The general report labels the consumption coefficient without the irrigation
                ' suffix and prints CoeficienteDeConsumo rather than the irrigation member.
                graficoPDF.DrawString("Coeficiente de Consumo (Kcons):", fonteTexto, XBrushes.Black, New XRect(102.638, 440, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(CoeficienteDeConsumo, fonteTexto, XBrushes.Black, New XRect(412.638, 440, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto, XBrushes.Black, New XRect(102.638, 460, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The discharge coefficient comes from a member here, whereas the irrigation
                ' report prints a fixed 1.
                graficoPDF.DrawString(CoeficienteDeLancamento, fonteTexto, XBrushes.Black, New XRect(412.638, 460, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto, XBrushes.Black, New XRect(102.638, 480, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(PrecoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto, XBrushes.Black, New XRect(412.638, 480, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto, XBrushes.Black, New XRect(102.638, 500, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(PrecoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto, XBrushes.Black, New XRect(412.638, 500, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto, XBrushes.Black, New XRect(102.638, 520, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' The discharge price member is printed with its unit, in place of the literal
                ' used for irrigation.
                graficoPDF.DrawString(PrecoPublicoUnitarioDeLancamento & " R$/Kg", fonteTexto, XBrushes.Black, New XRect(412.638, 520, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                ' VALOR DE COBRANÇA

                graficoPDF.DrawString("Valores Anuais de Cobrança", fonteTextoNegrito, XBrushes.Black, New XRect(227.638, 580, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto, XBrushes.Black, New XRect(102.638, 600, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                ' As in the irrigation branch, the charges are the labels' current text, so they
                ' reflect the last calculation the form displayed.
                graficoPDF.DrawString(lbl_ValorCobradoCaptacao.Text, fonteTexto, XBrushes.Black, New XRect(402.638, 600, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Valor Anual de Cobrança pelo Consumo:", fonteTexto, XBrushes.Black, New XRect(102.638, 620, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoConsumo.Text, fonteTexto, XBrushes.Black, New XRect(402.638, 620, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto, XBrushes.Black, New XRect(102.638, 640, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoLancamento.Text, fonteTexto, XBrushes.Black, New XRect(402.638, 640, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString("Valor Anual de Cobrança Total:", fonteTextoNegrito, XBrushes.Black, New XRect(102.638, 660, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)
                graficoPDF.DrawString(lbl_ValorCobradoTotal.Text, fonteTextoNegrito, XBrushes.Black, New XRect(402.638, 660, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopLeft)

                'RODAPÉ

                graficoPDF.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & DateTime.Now.ToShortDateString() & " às " & DateTime.Now.Hour & "h" & DateTime.Now.Minute & "min.", fonteTexto, XBrushes.Black, New XRect(0, 813.54, paginaPDF.Width.Point, paginaPDF.Height.Point), XStringFormats.TopCenter)

                ' The file is written only at this point. Any exception from drawing or saving
                ' propagates out of the click handler, because this handler does not catch it.
                documentoPDF.Save(endereço)

            Else : cmbx_TipoUsuario.Focus()

            End If

        End If
    End Sub

End Class
