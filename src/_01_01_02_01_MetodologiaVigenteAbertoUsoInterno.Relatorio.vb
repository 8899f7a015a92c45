' Builds a one-page A4 PDF report of a water-use charge simulation from the form's current inputs
' and results, when either the report button or the matching menu item is clicked. The handler
' first asks for a destination through a save dialog that proposes a name made of the user type
' and the current time. Cancelling skips all drawing and returns focus to the user-type box.
' Otherwise it draws a header image, three ruled boxes and their text rows at fixed point
' coordinates, then saves the file. Irrigation gets a layout with no discharge data and the
' irrigation consumption coefficient; any other type prints discharge volume, BOD load and
' concentration, and the general consumption coefficient.
Partial Public Class _01_01_02_01_MetodologiaVigenteAbertoUsoInterno
    Inherits System.Windows.Forms.Form

    '#GerarRelatorio
    Private Sub gerarRelatorioButton_Click(sender As Object, e As EventArgs) Handles gerarRelatorioButton.Click, arquivoGerarRelatorioSalvarToolStripMenuItem.Click
        ' The whole report is built in one of two near-identical branches: this one when the
        ' selected item equals "Irrigação", and the Else branch otherwise. Both branches draw at
        ' the same coordinates, so a layout change has to be made in both for the two reports to
        ' stay aligned.
        If cmbx_TipoUsuario.SelectedItem = "Irrigação" Then
            Dim saveFileRelatorio As SaveFileDialog = New SaveFileDialog
            ' The proposed name joins the user type text, a fixed label and the current day,
            ' month, year, hour, minute and second, none zero-padded; at 9:07:04 the tail reads
            ' "9h7min4s". Date.Now is read once per part. The user can still edit the name in the
            ' dialog.
            saveFileRelatorio.FileName = cmbx_TipoUsuario.Text + "_Uso.Interno_Metodologia.Vigente(Parâmetros.Personalizados)_" + CStr(Date.Now.Day) + "." + CStr(Date.Now.Month) + "." + CStr(Date.Now.Year) + "_" + CStr(Date.Now.Hour) + "h" + CStr(Date.Now.Minute) + "min" + CStr(Date.Now.Second) + "s"
            ' Only PDF files are offered in the dialog's type list.
            saveFileRelatorio.Filter = "Arquivo PDF (*.pdf)|*.pdf"
            ' RestoreDirectory puts the process's current directory back after the dialog closes;
            ' this matters because the header image below is opened by a bare relative file name,
            ' which resolves against that directory.
            saveFileRelatorio.RestoreDirectory = True
            ' A cancelled or closed dialog clears the file name, which the empty-string check
            ' below treats as "do nothing".
            If saveFileRelatorio.ShowDialog() <> DialogResult.OK Then saveFileRelatorio.FileName = ""
            Dim destinoDeSalvamento As String

            destinoDeSalvamento = saveFileRelatorio.FileName

            ' Drawing and saving happen only when the user confirmed a path; the Else part handles
            ' the cancel case.
            If destinoDeSalvamento <> "" Then

                'DEFINO OS PARÂMETROS DO PDF
                Dim pdfRelatorio As PdfSharp.Pdf.PdfDocument = New PdfSharp.Pdf.PdfDocument
                ' These fields fill the PDF's document properties, which viewers show apart from
                ' the page content; CreationDate records the moment of generation.
                pdfRelatorio.Info.Title = "Criado por Fulano de Tal"
                pdfRelatorio.Info.Author = "Exemplo Consultoria"
                pdfRelatorio.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
                pdfRelatorio.Info.CreationDate = Date.Now
                pdfRelatorio.Info.Subject = "Simulando valores de cobrança pelo uso da água"

                ' Only one page is added, so every row drawn below has to fit on it; nothing
                ' creates a second page if content runs past the bottom.
                Dim paginaPdf As PdfSharp.Pdf.PdfPage = pdfRelatorio.AddPage()
                ' A4 portrait is about 595 by 842 points; every coordinate below is in points
                ' measured from the page's top-left corner, with Y growing downward.
                paginaPdf.Size = PdfSharp.PageSize.A4
                paginaPdf.Orientation = PdfSharp.PageOrientation.Portrait

                ' The XGraphics object is created after the size and orientation are set, so it
                ' draws on the A4 portrait geometry; every drawing call below goes through it.
                Dim graphicsPdf As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(paginaPdf)

                'CABEÇALHO
                Using imagemCabecalho As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromFile("Cabeca.jpg")
                    ' The image is stretched to the full page width (595.275 points, 21 cm) and 60
                    ' points high, with its top 28.35 points (1 cm) below the page edge, so it
                    ' ends near y 88. A missing or unreadable image file raises an exception that
                    ' nothing in this handler catches, and no PDF is saved.
                    graphicsPdf.DrawImage(imagemCabecalho, 0, 28.35, 595.275, 60)
                End Using

                'QUADRO - TÍTULO
                Dim canetaQuadro10 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro10, New Point(98, 158), New Point(498, 158))
                graphicsPdf.DrawLine(canetaQuadro10, New Point(98, 178), New Point(498, 178))
                graphicsPdf.DrawLine(canetaQuadro10, New Point(98, 320), New Point(498, 320))
                Dim canetaQuadro11 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                ' The vertical sides join the top and bottom rules; all pens are black at the XPen
                ' default width of 1 point.
                graphicsPdf.DrawLine(canetaQuadro11, New Point(98, 158), New Point(98, 320))
                graphicsPdf.DrawLine(canetaQuadro11, New Point(498, 158), New Point(498, 320))

                'QUADRO - VALORES DE COBRANÇA 
                Dim canetaQuadro20 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                ' This box frames the parameter block: heading at 360, eight rows from 380 to 520,
                ' closed at 540.
                graphicsPdf.DrawLine(canetaQuadro20, New Point(98, 358), New Point(498, 358))
                graphicsPdf.DrawLine(canetaQuadro20, New Point(98, 378), New Point(498, 378))
                graphicsPdf.DrawLine(canetaQuadro20, New Point(98, 540), New Point(498, 540))
                Dim canetaQuadro21 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                ' Side rules run the full height from the top rule to the bottom rule at 540.
                graphicsPdf.DrawLine(canetaQuadro21, New Point(98, 358), New Point(98, 540))
                graphicsPdf.DrawLine(canetaQuadro21, New Point(498, 358), New Point(498, 540))

                'QUADRO - VALORES DOS PARÂMETROS DE COBRANÇA 
                Dim canetaQuadro30 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                ' This box frames the annual charge block: heading at 580, four rows from 600 to
                ' 660, closed at 680.
                graphicsPdf.DrawLine(canetaQuadro30, New Point(98, 578), New Point(498, 578))
                graphicsPdf.DrawLine(canetaQuadro30, New Point(98, 598), New Point(498, 598))
                graphicsPdf.DrawLine(canetaQuadro30, New Point(98, 680), New Point(498, 680))
                Dim canetaQuadro31 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro31, New Point(98, 578), New Point(98, 680))
                graphicsPdf.DrawLine(canetaQuadro31, New Point(498, 578), New Point(498, 680))

                'FONTES
                Dim fonte10RegularPdf As PdfSharp.Drawing.XFont = New PdfSharp.Drawing.XFont("Calibri", 12)
                ' Row text uses 12-point Calibri, regular or bold, and the title 14-point bold
                ' Calibri.
                Dim fonte10BoldPdf As PdfSharp.Drawing.XFont = New PdfSharp.Drawing.XFont("Calibri", 12, PdfSharp.Drawing.XFontStyle.Bold)
                Dim fonte12BoldPdf As PdfSharp.Drawing.XFont = New PdfSharp.Drawing.XFont("Calibri", 14, PdfSharp.Drawing.XFontStyle.Bold)

                'TÍTULO
                graphicsPdf.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonte12BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(0, -310, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.Center)
                ' The same offset method with −290 places the subtitle 20 points lower, near 131.
                graphicsPdf.DrawString("(Uso Interno - Metodologia Vigente - Parâmetros Personalizados)", fonte12BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(0, -290, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.Center)

                'INFORMAÇÕES DO EMPREENDIMENTO
                graphicsPdf.DrawString("Dados do Empreendimento", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(225.638, 160, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Labels start at x 102.638, about 4.6 points inside the left rule, and each row
                ' sits 20 points below the one above, matching the 20-point heading band.
                graphicsPdf.DrawString("Tipo de uso:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 180, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The user type and the water-body class are printed as the combo boxes' display
                ' text, exactly as the form shows them, with values starting at x 362.638.
                graphicsPdf.DrawString(cmbx_TipoUsuario.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 180, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Classe:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 200, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(cmbx_ClasseCorpoHidrico.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 200, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Volume Anual de Captação (Qcap):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 220, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The volume text is copied as typed with the unit appended; nothing is parsed or
                ' formatted here, so an empty box prints only " m³/ano".
                graphicsPdf.DrawString(txt_VolumeAnualCaptacao.Text + " m³/ano", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 220, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Volume Anual de Consumo (Qcons):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 240, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(txt_VolumeAnualConsumo.Text + " m³/ano", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 240, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Volume Anual de Lançamento (Qlanç):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 260, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' In this branch the three discharge rows print fixed text and read no input, so
                ' any discharge values on the form are left out of the irrigation report.
                graphicsPdf.DrawString("Sem lançamento", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 260, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Carga Anual de DBO (COdbo):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 280, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Sem Lançamento", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 280, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Concentração de DBO (Cdbo):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 300, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Sem lançamento", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 300, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                'VALORES DOS PARÂMETROS DE COBRANÇA
                graphicsPdf.DrawString("Valores dos Parâmetros", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(237.638, 360, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                graphicsPdf.DrawString("Coeficiente de Captação (Kcap):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 380, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Parameter values are drawn at x 412.638, further right than the data values, and
                ' are read from the form's members at the moment of the click. They show whatever
                ' those members hold then.
                graphicsPdf.DrawString(CoeficienteDeCaptacao, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 380, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The class and t coefficients are indented 10 points, to x 112.638, under the
                ' abstraction coefficient.
                graphicsPdf.DrawString("- Coeficiente de Classe (Kclasse):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(112.638, 400, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteDeCaptacaoPorClasse, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 400, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("- Coeficiente Multiplicador t (Kt):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(112.638, 420, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteMultiplicadorT, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 420, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Irrigation reports print the irrigation-specific consumption coefficient here;
                ' the Else branch prints CoeficienteDeConsumo in the same row.
                graphicsPdf.DrawString("Coeficiente de Consumo para Irrigação (Kcons_irrig):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 440, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteDeConsumoIrrigacao, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 440, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Coeficiente de Lançamento (Klanç):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 460, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteDeLancamento, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 460, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Preço Público Unitário de Captação (PPUcap):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 480, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The & operator turns the price into text before the unit is appended, whatever
                ' the member's type.
                graphicsPdf.DrawString(PrecoPublicoUnitarioDeCaptacao & " R$/m³", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 480, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 500, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(PrecoPublicoUnitarioDeConsumo & " R$/m³", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 500, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 520, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Discharge is priced per kilogram, matching the Kg units used for the BOD load in
                ' the other branch's data box.
                graphicsPdf.DrawString(PrecoPublicoUnitarioDeLancamento & " R$/Kg", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 520, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                'VALORES ANUAIS DE COBRANÇA
                graphicsPdf.DrawString("Valores Anuais de Cobrança", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(227.638, 580, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança pela Captação:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 600, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The charge amounts come from the result labels' text and are not recomputed. The
                ' report therefore matches what the form last displayed, and a report made before
                ' any calculation prints the labels' current text as is. Amounts start at x
                ' 402.638.
                graphicsPdf.DrawString(lbl_ValorCobradoCaptacao.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 600, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança pelo Consumo:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 620, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(lbl_ValorCobradoConsumo.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 620, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 640, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(lbl_ValorCobradoLancamento.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 640, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The total row uses the bold font for both the label and the amount.
                graphicsPdf.DrawString("Valor Anual de Cobrança Total:", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 660, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(lbl_ValorCobradoTotal.Text, fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 660, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                'RODAPÉ
                graphicsPdf.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " + Date.Now.ToShortDateString + " às " + CStr(Date.Now.Hour) + "h" + CStr(Date.Now.Minute) + "min.", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(0, 813.54, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopCenter)

                ' The footer drawn just above has its top at y 813.54, about 28 points (1 cm)
                ' above the bottom of the page, matching the header's top margin, and its minutes
                ' are not zero-padded. Save then writes the document to the chosen path; a file
                ' that cannot be written raises an exception that nothing here catches.
                pdfRelatorio.Save(destinoDeSalvamento)
            Else
                ' A cancelled dialog ends here with nothing written, and focus returns to the
                ' user-type box.
                cmbx_TipoUsuario.Focus()
            End If
        Else
            ' Any selection other than "Irrigação" comes here. The dialog setup and drawing mirror
            ' the irrigation branch line for line and differ only in the discharge rows and the
            ' consumption coefficient row.
            Dim saveFileRelatorio As SaveFileDialog = New SaveFileDialog
            ' The same time-stamped name pattern as the irrigation branch, led by the selected
            ' type's text.
            saveFileRelatorio.FileName = cmbx_TipoUsuario.Text + "_Uso.Interno_Metodologia.Vigente(Parâmetros.Personalizados)_" + CStr(Date.Now.Day) + "." + CStr(Date.Now.Month) + "." + CStr(Date.Now.Year) + "_" + CStr(Date.Now.Hour) + "h" + CStr(Date.Now.Minute) + "min" + CStr(Date.Now.Second) + "s"
            saveFileRelatorio.Filter = "Arquivo PDF (*.pdf)|*.pdf"
            saveFileRelatorio.RestoreDirectory = True
            ' As in the other branch, cancelling clears the name so the empty check below skips
            ' generation.
            If saveFileRelatorio.ShowDialog() <> DialogResult.OK Then saveFileRelatorio.FileName = ""
            Dim destinoDeSalvamento As String

            destinoDeSalvamento = saveFileRelatorio.FileName

            ' Generation runs only for a confirmed, non-empty path.
            If destinoDeSalvamento <> "" Then

                'DEFINO OS PARÂMETROS DO PDF
                Dim pdfRelatorio As PdfSharp.Pdf.PdfDocument = New PdfSharp.Pdf.PdfDocument
                ' The document properties are identical to those of the irrigation report.
                pdfRelatorio.Info.Title = "Criado por Fulano de Tal"
                pdfRelatorio.Info.Author = "Exemplo Consultoria"
                pdfRelatorio.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
                pdfRelatorio.Info.CreationDate = Date.Now
                pdfRelatorio.Info.Subject = "Simulando valores de cobrança pelo uso da água"

                ' Again a single A4 portrait page, with the same limit that all rows must fit on
                ' it.
                Dim paginaPdf As PdfSharp.Pdf.PdfPage = pdfRelatorio.AddPage()
                paginaPdf.Size = PdfSharp.PageSize.A4
                paginaPdf.Orientation = PdfSharp.PageOrientation.Portrait

                ' The graphics object is created after sizing so it draws on the A4 portrait
                ' geometry.
                Dim graphicsPdf As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(paginaPdf)

                'CABEÇALHO
                Using imagemCabecalho As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromFile("Cabeca.jpg")
                    ' Same header placement as the irrigation report: full width, 60 points high,
                    ' 1 cm from the top, loaded by relative name from the current directory.
                    graphicsPdf.DrawImage(imagemCabecalho, 0, 28.35, 595.275, 60)
                End Using

                'QUADRO - TÍTULO
                Dim canetaQuadro10 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                ' The three boxes reuse the irrigation branch's coordinates (x 98 to 498; y
                ' 158–320, 358–540 and 578–680), so both reports share one layout.
                graphicsPdf.DrawLine(canetaQuadro10, New Point(98, 158), New Point(498, 158))
                graphicsPdf.DrawLine(canetaQuadro10, New Point(98, 178), New Point(498, 178))
                graphicsPdf.DrawLine(canetaQuadro10, New Point(98, 320), New Point(498, 320))
                Dim canetaQuadro11 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro11, New Point(98, 158), New Point(98, 320))
                graphicsPdf.DrawLine(canetaQuadro11, New Point(498, 158), New Point(498, 320))

                'QUADRO - VALORES DE COBRANÇA 
                Dim canetaQuadro20 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro20, New Point(98, 358), New Point(498, 358))
                graphicsPdf.DrawLine(canetaQuadro20, New Point(98, 378), New Point(498, 378))
                graphicsPdf.DrawLine(canetaQuadro20, New Point(98, 540), New Point(498, 540))
                Dim canetaQuadro21 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro21, New Point(98, 358), New Point(98, 540))
                graphicsPdf.DrawLine(canetaQuadro21, New Point(498, 358), New Point(498, 540))

                'QUADRO - VALORES DOS PARÂMETROS DE COBRANÇA 
                Dim canetaQuadro30 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro30, New Point(98, 578), New Point(498, 578))
                graphicsPdf.DrawLine(canetaQuadro30, New Point(98, 598), New Point(498, 598))
                graphicsPdf.DrawLine(canetaQuadro30, New Point(98, 680), New Point(498, 680))
                Dim canetaQuadro31 As PdfSharp.Drawing.XPen = New PdfSharp.Drawing.XPen(PdfSharp.Drawing.XColor.FromArgb(0, 0, 0))
                graphicsPdf.DrawLine(canetaQuadro31, New Point(98, 578), New Point(98, 680))
                graphicsPdf.DrawLine(canetaQuadro31, New Point(498, 578), New Point(498, 680))

                'FONTES
                Dim fonte10RegularPdf As PdfSharp.Drawing.XFont = New PdfSharp.Drawing.XFont("Calibri", 12)
                ' The same 12-point regular, 12-point bold and 14-point bold Calibri fonts as the
                ' other branch.
                Dim fonte10BoldPdf As PdfSharp.Drawing.XFont = New PdfSharp.Drawing.XFont("Calibri", 12, PdfSharp.Drawing.XFontStyle.Bold)
                Dim fonte12BoldPdf As PdfSharp.Drawing.XFont = New PdfSharp.Drawing.XFont("Calibri", 14, PdfSharp.Drawing.XFontStyle.Bold)

                'TÍTULO
                graphicsPdf.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonte12BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(0, -310, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.Center)
                graphicsPdf.DrawString("(Uso Interno - Metodologia Vigente - Parâmetros Personalizados)", fonte12BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(0, -290, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.Center)

                'INFORMAÇÕES DO EMPREENDIMENTO
                graphicsPdf.DrawString("Dados do Empreendimento", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(225.638, 160, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Tipo de uso:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 180, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The data box is filled from the form's inputs in the same rows as before, at x
                ' 362.638.
                graphicsPdf.DrawString(cmbx_TipoUsuario.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 180, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Classe:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 200, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(cmbx_ClasseCorpoHidrico.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 200, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Volume Anual de Captação (Qcap):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 220, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(txt_VolumeAnualCaptacao.Text + " m³/ano", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 220, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Volume Anual de Consumo (Qcons):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 240, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(txt_VolumeAnualConsumo.Text + " m³/ano", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 240, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Volume Anual de Lançamento (Qlanç):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 260, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Here the discharge volume is printed from its text box with m³/ano, in the row
                ' where the irrigation report prints fixed text.
                graphicsPdf.DrawString(txt_VolumeAnualLancado.Text + " m³/ano", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 260, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Carga Anual de DBO (COdbo):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 280, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The BOD load is labelled Kg/ano and the concentration Kg/m³; both are copied
                ' from their boxes without parsing or unit conversion, so an empty box prints only
                ' the unit.
                graphicsPdf.DrawString(txt_CargaAnualDBO.Text + " Kg/ano", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 280, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Concentração de DBO (Cdbo):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 300, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(txt_ConcentracaoDBO.Text + " Kg/m³", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(362.638, 300, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                'VALORES DOS PARÂMETROS DE COBRANÇA
                graphicsPdf.DrawString("Valores dos Parâmetros", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(237.638, 360, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Coeficiente de Captação (Kcap):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 380, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Parameter values are read from the form's members when the button is clicked, at
                ' x 412.638, with the class and t coefficients indented as sub-items.
                graphicsPdf.DrawString(CoeficienteDeCaptacao, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 380, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("- Coeficiente de Classe (Kclasse):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(112.638, 400, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteDeCaptacaoPorClasse, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 400, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("- Coeficiente Multiplicador t (Kt):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(112.638, 420, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteMultiplicadorT, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 420, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Coeficiente de Consumo (Kcons):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 440, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' This row prints the general consumption coefficient, Kcons, where the irrigation
                ' report prints the irrigation-specific one.
                graphicsPdf.DrawString(CoeficienteDeConsumo, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 440, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Coeficiente de Lançamento (Klanç):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 460, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(CoeficienteDeLancamento, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 460, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Preço Público Unitário de Captação (PPUcap):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 480, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Prices carry the same units as in the irrigation report: R$/m³ for abstraction
                ' and consumption, R$/Kg for discharge.
                graphicsPdf.DrawString(PrecoPublicoUnitarioDeCaptacao & " R$/m³", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 480, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 500, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(PrecoPublicoUnitarioDeConsumo & " R$/m³", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 500, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 520, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(PrecoPublicoUnitarioDeLancamento & " R$/Kg", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(412.638, 520, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                'VALORES ANUAIS DE COBRANÇA
                graphicsPdf.DrawString("Valores Anuais de Cobrança", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(227.638, 580, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança pela Captação:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 600, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' Charge amounts again come from the result labels as displayed, at x 402.638, so
                ' the report reflects the last values shown on the form.
                graphicsPdf.DrawString(lbl_ValorCobradoCaptacao.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 600, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança pelo Consumo:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 620, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(lbl_ValorCobradoConsumo.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 620, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 640, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString(lbl_ValorCobradoLancamento.Text, fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 640, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                graphicsPdf.DrawString("Valor Anual de Cobrança Total:", fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(102.638, 660, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)
                ' The bold total row closes the last box just above its bottom rule at 680.
                graphicsPdf.DrawString(lbl_ValorCobradoTotal.Text, fonte10BoldPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(402.638, 660, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopLeft)

                'RODAPÉ
                graphicsPdf.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " + Date.Now.ToShortDateString + " às " + CStr(Date.Now.Hour) + "h" + CStr(Date.Now.Minute) + "min.", fonte10RegularPdf, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(0, 813.54, paginaPdf.Width.Point, paginaPdf.Height.Point), PdfSharp.Drawing.XStringFormats.TopCenter)

                ' The footer above uses the same 1 cm bottom position as in the other branch. Save
                ' writes the finished document to the chosen path, and the dialog has already
                ' asked before any existing file is replaced.
                pdfRelatorio.Save(destinoDeSalvamento)
            Else
                ' Cancelled: nothing is written, and focus returns to the user-type box.
                cmbx_TipoUsuario.Focus()
            End If
        End If
    End Sub
End Class
