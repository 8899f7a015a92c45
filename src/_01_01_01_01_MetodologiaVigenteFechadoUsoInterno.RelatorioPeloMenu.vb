' Builds a one-page A4 PDF report of the current water-use charge simulation and saves it to a
' path the user picks in a save dialog. The single menu handler branches on the selected user
' type. Irrigation gets a layout whose discharge fields, discharge coefficient and discharge price
' are printed as fixed text. Every other type prints the discharge volume, DBO load and
' concentration, and the matching coefficient and price members. Both branches read the form's
' inputs, its coefficient and price members and the charge labels, and draw them at fixed
' coordinates inside three ruled boxes. Nothing is calculated here: the report shows whatever
' those controls and members hold when the menu item is clicked.
Imports PdfSharp.Pdf 'PdfSharp.dll
Imports PdfSharp.Drawing 'PdfSharp.dll
Imports PdfSharp 'PdfSharp.dll
Partial Public Class _01_01_01_01_MetodologiaVigenteFechadoUsoInterno
    Inherits Form

#Region "txt_CoeficienteDeCaptacao_KeyPress"

#End Region

#Region "PDF"

    ''' <summary>
    ''' Runs when the menu item is clicked. Each branch repeats the whole sequence: ask for a path,
    ''' stop if none was chosen, create the document and page, draw the header image, boxes and
    ''' text, then save. A change to the shared parts of the layout has to be made in both branches
    ''' to keep the two reports alike.
    ''' </summary>
    Private Sub arquivoGerarRelatorioSalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arquivoGerarRelatorioSalvarToolStripMenuItem.Click

        ' Only an item equal to the text Irrigação selects the irrigation layout. Any other
        ' selection takes the Else branch, which prints the discharge and DBO inputs.
        If cmbx_TipoUsuario.SelectedItem = "Irrigação" Then

            Dim arquivo As New SaveFileDialog()
            ' The suggested name is the user type followed by day.month.year and the hour, minute
            ' and second of the click, with no zero padding, so a click at 9:05:07 ends in
            ' 9h5min7s. RestoreDirectory puts the process's current directory back after the
            ' dialog closes, so the relative lookup of Cabeca.jpg below still starts from the same
            ' folder.
            arquivo.FileName = cmbx_TipoUsuario.Text & "_Uso.Interno_Metodologia.Vigente(Parâmetros.Predefinidos)_" & DateTime.Now.Day & "." & DateTime.Now.Month & "." & DateTime.Now.Year & "_" & DateTime.Now.Hour & "h" & DateTime.Now.Minute & "min" & DateTime.Now.Second & "s"
            arquivo.Filter = "Arquivo PDF (*.pdf)|*.pdf"
            arquivo.RestoreDirectory = True
            ' Cancelling or closing the dialog blanks the name, so the empty-path test below is
            ' the one signal that the user backed out.
            If arquivo.ShowDialog() <> DialogResult.OK Then arquivo.FileName = ""

            Dim caminho As String = arquivo.FileName
            ' With no path, no document is created and focus returns to the user-type combo box.
            ' The handler then ends without writing anything.
            If caminho = "" Then
                cmbx_TipoUsuario.Focus()
            Else

                ' These properties go into the PDF's document information. CreationDate takes the
                ' moment this branch runs.
                Dim arquivo_pdf As New PdfDocument()
                arquivo_pdf.Info.Title = "Criado por Autor Exemplo"
                arquivo_pdf.Info.Author = "Empresa Exemplo"
                arquivo_pdf.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
                arquivo_pdf.Info.CreationDate = DateTime.Now
                arquivo_pdf.Info.Subject = "Simulando valores de cobrança pelo uso da água"

                ' One A4 portrait page holds the whole report. All coordinates below are in points
                ' from the top-left corner of a page about 595 pt wide and 842 pt tall, and
                ' nothing checks that the text stays inside it.
                Dim pagina As PdfPage = arquivo_pdf.AddPage()
                pagina.Size = PageSize.A4
                pagina.Orientation = PageOrientation.Portrait
                ' Every drawing call below goes through this graphics object for the single page.
                Dim grafico As XGraphics = XGraphics.FromPdfPage(pagina)

                ' Cabeca.jpg is opened by a relative path, so it is looked up from the process's
                ' current directory. If it can't be opened, the exception leaves the handler
                ' before Save and no file is written. The image is stretched to 595.275 by 60 pt,
                ' the full page width, with its top 28.35 pt below the page edge. The Using block
                ' releases it once it is drawn.
                Using imagemCabecalho As XImage = XImage.FromFile("Cabeca.jpg")
                    grafico.DrawImage(imagemCabecalho, 0, 28.35, 595.275, 60)
                End Using

                ' This is a black pen with the default width. Each pen that follows is created the
                ' same way, so all the box borders look identical.
                Dim linha As New XPen(XColor.FromArgb(0, 0, 0))

#Region "Desenhando o Quadrado Branco"

                ' First box, the enterprise data. Its horizontal rules are at 158 (top), 178
                ' (under the heading row) and 320 (bottom), all running from x 98 to x 498, which
                ' makes a 400 pt wide box roughly centred on the page.
                grafico.DrawLine(linha, New Point(98, 158), New Point(498, 158))
                grafico.DrawLine(linha, New Point(98, 178), New Point(498, 178))
                grafico.DrawLine(linha, New Point(98, 320), New Point(498, 320))

                Dim linha1 As New XPen(XColor.FromArgb(0, 0, 0))

                ' Vertical sides of the first box, joining its top at 158 to its bottom at 320.
                ' The text rows drawn later sit between them at y 180 to 300 in 20 pt steps.
                grafico.DrawLine(linha1, New Point(98, 158), New Point(98, 320))
                grafico.DrawLine(linha1, New Point(498, 158), New Point(498, 320))

                Dim linha2 As New XPen(XColor.FromArgb(0, 0, 0))

                ' Second box, the parameter values, follows the same pattern further down: top
                ' 358, heading rule 378, bottom 540. That leaves a 38 pt gap below the first box.
                grafico.DrawLine(linha2, New Point(98, 358), New Point(498, 358))
                grafico.DrawLine(linha2, New Point(98, 378), New Point(498, 378))
                grafico.DrawLine(linha2, New Point(98, 540), New Point(498, 540))

                Dim linha3 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha3, New Point(98, 358), New Point(98, 540))
                grafico.DrawLine(linha3, New Point(498, 358), New Point(498, 540))

                Dim linha4 As New XPen(XColor.FromArgb(0, 0, 0))

                ' Third box, the annual charges: top 578, heading rule 598, bottom 680. It is
                ' shorter because it holds only four rows, at 600 to 660.
                grafico.DrawLine(linha4, New Point(98, 578), New Point(498, 578))
                grafico.DrawLine(linha4, New Point(98, 598), New Point(498, 598))
                grafico.DrawLine(linha4, New Point(98, 680), New Point(498, 680))

                Dim linha5 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha5, New Point(98, 578), New Point(98, 680))
                grafico.DrawLine(linha5, New Point(498, 578), New Point(498, 680))

#End Region

                ' Labels and values use regular 12 pt. Section headings and the total line use
                ' bold 12 pt, and the two title lines bold 14 pt.
                Dim fonte8 As New XFont("Calibri", 12)
                Dim fonte10 As New XFont("Calibri", 12, XFontStyle.Bold)
                Dim fonte14 As New XFont("Calibri", 14, XFontStyle.Bold)

                ' With Center alignment the text is centred in a page-sized rectangle moved up by
                ' 310 pt. Its centre therefore lands near 421 minus 310, about 111 pt, just below
                ' the header image. The subtitle uses -290 and falls 20 pt lower.
                grafico.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonte14, XBrushes.Black, New XRect(0, -310, pagina.Width.Point, pagina.Height.Point), XStringFormats.Center)
                grafico.DrawString("(Uso Interno - Metodologia Vigente - Parâmetros Predefinidos)", fonte14, XBrushes.Black, New XRect(0, -290, pagina.Width.Point, pagina.Height.Point), XStringFormats.Center)

                ' Section headings use TopLeft at a chosen x so they sit about centred in the 400
                ' pt box. The page-sized rectangle only supplies that anchor point. A y of 160
                ' puts the heading 2 pt under the box top, inside the heading row that ends at
                ' 178.
                grafico.DrawString("Dados do Empreendimento", fonte10, XBrushes.Black, New XRect(225.638, 160, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' Each row pairs a label at x 102.638, about 4.6 pt inside the left border, with
                ' its value at x 362.638. Row y values grow by 20 pt.
                grafico.DrawString("Tipo de uso:", fonte8, XBrushes.Black, New XRect(102.638, 180, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(cmbx_TipoUsuario.Text, fonte8, XBrushes.Black, New XRect(362.638, 180, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Classe:", fonte8, XBrushes.Black, New XRect(102.638, 200, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(cmbx_ClasseCorpoHidrico.Text, fonte8, XBrushes.Black, New XRect(362.638, 200, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' Volume values are the raw text of the input boxes with a unit appended. The
                ' report shows exactly what was typed, including an empty box.
                grafico.DrawString("Volume Anual de Captação (Qcap):", fonte8, XBrushes.Black, New XRect(102.638, 220, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(txt_VolumeAnualCaptacao.Text & " m³/ano", fonte8, XBrushes.Black, New XRect(362.638, 220, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Volume Anual de Consumo (Qcons):", fonte8, XBrushes.Black, New XRect(102.638, 240, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(txt_VolumeAnualConsumo.Text & " m³/ano", fonte8, XBrushes.Black, New XRect(362.638, 240, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Volume Anual de Lançamento (Qlanç):", fonte8, XBrushes.Black, New XRect(102.638, 260, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' In the irrigation layout the discharge volume, DBO load and DBO concentration
                ' rows all print the fixed text Sem lançamento, whatever the discharge inputs
                ' hold.
                grafico.DrawString("Sem lançamento", fonte8, XBrushes.Black, New XRect(362.638, 260, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Carga Anual de DBO (CO_DBO):", fonte8, XBrushes.Black, New XRect(102.638, 280, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString("Sem lançamento", fonte8, XBrushes.Black, New XRect(362.638, 280, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Concentração de DBO (C_DBO):", fonte8, XBrushes.Black, New XRect(102.638, 300, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString("Sem lançamento", fonte8, XBrushes.Black, New XRect(362.638, 300, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' Parameter values go further right, at x 412.638, than the values in the first
                ' box.
                grafico.DrawString("Valores dos Parâmetros", fonte10, XBrushes.Black, New XRect(237.638, 360, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Coeficiente de Captação (Kcap):", fonte8, XBrushes.Black, New XRect(102.638, 380, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' The coefficient and unit price members are only read here, not recalculated, so
                ' they must already hold the values of the current simulation.
                grafico.DrawString(CoeficienteDeCaptacao, fonte8, XBrushes.Black, New XRect(412.638, 380, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' The Kclasse and Kt rows are indented to x 112.638, 10 pt further than the other
                ' labels, which sets them out as items listed under Kcap.
                grafico.DrawString("- Coeficiente de Classe (Kclasse):", fonte8, XBrushes.Black, New XRect(112.638, 400, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteDeCaptacaoPorClasse, fonte8, XBrushes.Black, New XRect(412.638, 400, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("- Coeficiente Multiplicador t (Kt):", fonte8, XBrushes.Black, New XRect(112.638, 420, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteMultiplicadorT, fonte8, XBrushes.Black, New XRect(412.638, 420, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' The irrigation layout prints the irrigation consumption coefficient in this row.
                ' The other layout prints the general consumption coefficient here.
                grafico.DrawString("Coeficiente de Consumo para Irrigação (Kcons_irrig):", fonte8, XBrushes.Black, New XRect(102.638, 440, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteDeConsumoIrrigacao, fonte8, XBrushes.Black, New XRect(412.638, 440, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Coeficiente de Lançamento (Klanç):", fonte8, XBrushes.Black, New XRect(102.638, 460, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' In this layout Klanç is printed as the literal 1 rather than read from a member.
                grafico.DrawString("1", fonte8, XBrushes.Black, New XRect(412.638, 460, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Preço Público Unitário de Captação (PPUcap):", fonte8, XBrushes.Black, New XRect(102.638, 480, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(PrecoPublicoUnitarioDeCaptacao & " R$/m³", fonte8, XBrushes.Black, New XRect(412.638, 480, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonte8, XBrushes.Black, New XRect(102.638, 500, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(PrecoPublicoUnitarioDeConsumo & " R$/m³", fonte8, XBrushes.Black, New XRect(412.638, 500, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonte8, XBrushes.Black, New XRect(102.638, 520, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' The discharge unit price is also fixed text here, 0,07 R$/Kg written with a
                ' comma decimal, whatever the price member holds.
                grafico.DrawString("0,07 R$/Kg", fonte8, XBrushes.Black, New XRect(412.638, 520, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' The charge rows take their values from the result labels exactly as displayed,
                ' placed at x 402.638.
                grafico.DrawString("Valores Anuais de Cobrança", fonte10, XBrushes.Black, New XRect(227.638, 580, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança pela Captação:", fonte8, XBrushes.Black, New XRect(102.638, 600, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoCaptacao.Text, fonte8, XBrushes.Black, New XRect(402.638, 600, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança pelo Consumo:", fonte8, XBrushes.Black, New XRect(102.638, 620, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoConsumo.Text, fonte8, XBrushes.Black, New XRect(402.638, 620, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonte8, XBrushes.Black, New XRect(102.638, 640, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoLancamento.Text, fonte8, XBrushes.Black, New XRect(402.638, 640, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' The total row uses the bold font for both its label and its value, so it stands
                ' out from the three partial charges above it.
                grafico.DrawString("Valor Anual de Cobrança Total:", fonte10, XBrushes.Black, New XRect(102.638, 660, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoTotal.Text, fonte10, XBrushes.Black, New XRect(402.638, 660, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' The footer is centred horizontally with its top at 813.54 pt, roughly 28 pt
                ' above the bottom of the page, which matches the header's offset from the top.
                ' The date uses the current culture's short format. The time is hour and minute
                ' without padding, for example 14h5min.
                grafico.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonte8, XBrushes.Black, New XRect(0, 813.54, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopCenter)

                ' Save writes the finished document to the chosen path. The dialog's default
                ' overwrite prompt has already asked before an existing file is replaced.
                arquivo_pdf.Save(caminho)

            End If

        Else

            ' Non-irrigation branch. The dialog, cancel handling, document setup, header image and
            ' boxes repeat the irrigation branch exactly. Only the discharge rows and the
            ' consumption coefficient, discharge coefficient and discharge price rows differ.
            Dim arquivo As New SaveFileDialog()
            arquivo.FileName = cmbx_TipoUsuario.Text & "_Uso.Interno_Metodologia.Vigente(Parâmetros.Predefinidos)_" & DateTime.Now.Day & "." & DateTime.Now.Month & "." & DateTime.Now.Year & "_" & DateTime.Now.Hour & "h" & DateTime.Now.Minute & "min" & DateTime.Now.Second & "s"
            arquivo.Filter = "Arquivo PDF (*.pdf)|*.pdf"
            arquivo.RestoreDirectory = True
            If arquivo.ShowDialog() <> DialogResult.OK Then arquivo.FileName = ""

            Dim caminho As String = arquivo.FileName
            If caminho = "" Then
                cmbx_TipoUsuario.Focus()
            Else

                Dim arquivo_pdf As New PdfDocument()
                arquivo_pdf.Info.Title = "Criado por Autor Exemplo"
                arquivo_pdf.Info.Author = "Empresa Exemplo"
                arquivo_pdf.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
                arquivo_pdf.Info.CreationDate = DateTime.Now
                arquivo_pdf.Info.Subject = "Simulando valores de cobrança pelo uso da água"

                Dim pagina As PdfPage = arquivo_pdf.AddPage()
                pagina.Size = PageSize.A4
                pagina.Orientation = PageOrientation.Portrait
                Dim grafico As XGraphics = XGraphics.FromPdfPage(pagina)

                ' Same header image and placement as the irrigation layout, with the same need for
                ' Cabeca.jpg to be found from the current directory.
                Using imagemCabecalho As XImage = XImage.FromFile("Cabeca.jpg")
                    grafico.DrawImage(imagemCabecalho, 0, 28.35, 595.275, 60)
                End Using

                Dim linha As New XPen(XColor.FromArgb(0, 0, 0))

#Region "Desenhando o Quadrado Branco"

                grafico.DrawLine(linha, New Point(98, 158), New Point(498, 158))
                grafico.DrawLine(linha, New Point(98, 178), New Point(498, 178))
                grafico.DrawLine(linha, New Point(98, 320), New Point(498, 320))

                Dim linha1 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha1, New Point(98, 158), New Point(98, 320))
                grafico.DrawLine(linha1, New Point(498, 158), New Point(498, 320))

                Dim linha2 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha2, New Point(98, 358), New Point(498, 358))
                grafico.DrawLine(linha2, New Point(98, 378), New Point(498, 378))
                grafico.DrawLine(linha2, New Point(98, 540), New Point(498, 540))

                Dim linha3 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha3, New Point(98, 358), New Point(98, 540))
                grafico.DrawLine(linha3, New Point(498, 358), New Point(498, 540))

                Dim linha4 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha4, New Point(98, 578), New Point(498, 578))
                grafico.DrawLine(linha4, New Point(98, 598), New Point(498, 598))
                grafico.DrawLine(linha4, New Point(98, 680), New Point(498, 680))

                Dim linha5 As New XPen(XColor.FromArgb(0, 0, 0))

                grafico.DrawLine(linha5, New Point(98, 578), New Point(98, 680))
                grafico.DrawLine(linha5, New Point(498, 578), New Point(498, 680))

#End Region

                ' The same three fonts as the irrigation layout, created again for this branch.
                Dim fonte8 As New XFont("Calibri", 12)
                Dim fonte10 As New XFont("Calibri", 12, XFontStyle.Bold)
                Dim fonte14 As New XFont("Calibri", 14, XFontStyle.Bold)

                grafico.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonte14, XBrushes.Black, New XRect(0, -310, pagina.Width.Point, pagina.Height.Point), XStringFormats.Center)
                grafico.DrawString("(Uso Interno - Metodologia Vigente - Parâmetros Predefinidos)", fonte14, XBrushes.Black, New XRect(0, -290, pagina.Width.Point, pagina.Height.Point), XStringFormats.Center)

                grafico.DrawString("Dados do Empreendimento", fonte10, XBrushes.Black, New XRect(225.638, 160, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Tipo de uso:", fonte8, XBrushes.Black, New XRect(102.638, 180, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(cmbx_TipoUsuario.Text, fonte8, XBrushes.Black, New XRect(362.638, 180, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Classe:", fonte8, XBrushes.Black, New XRect(102.638, 200, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(cmbx_ClasseCorpoHidrico.Text, fonte8, XBrushes.Black, New XRect(362.638, 200, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Volume Anual de Captação (Qcap):", fonte8, XBrushes.Black, New XRect(102.638, 220, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(txt_VolumeAnualCaptacao.Text & " m³/ano", fonte8, XBrushes.Black, New XRect(362.638, 220, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Volume Anual de Consumo (Qcons):", fonte8, XBrushes.Black, New XRect(102.638, 240, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(txt_VolumeAnualConsumo.Text & " m³/ano", fonte8, XBrushes.Black, New XRect(362.638, 240, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Volume Anual de Lançamento (Qlanç):", fonte8, XBrushes.Black, New XRect(102.638, 260, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' Unlike the irrigation layout, these three rows print the discharge inputs as
                ' typed, with m³/ano, Kg/ano and Kg/m³ appended.
                grafico.DrawString(txt_VolumeAnualLancado.Text & " m³/ano", fonte8, XBrushes.Black, New XRect(362.638, 260, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Carga Anual de DBO (CO_DBO):", fonte8, XBrushes.Black, New XRect(102.638, 280, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(txt_CargaAnualDBO.Text & " Kg/ano", fonte8, XBrushes.Black, New XRect(362.638, 280, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Concentração de DBO (C_DBO):", fonte8, XBrushes.Black, New XRect(102.638, 300, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(txt_ConcentracaoDBO.Text & " Kg/m³", fonte8, XBrushes.Black, New XRect(362.638, 300, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valores dos Parâmetros", fonte10, XBrushes.Black, New XRect(237.638, 360, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Coeficiente de Captação (Kcap):", fonte8, XBrushes.Black, New XRect(102.638, 380, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteDeCaptacao, fonte8, XBrushes.Black, New XRect(412.638, 380, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("- Coeficiente de Classe (Kclasse):", fonte8, XBrushes.Black, New XRect(112.638, 400, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteDeCaptacaoPorClasse, fonte8, XBrushes.Black, New XRect(412.638, 400, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("- Coeficiente Multiplicador t (Kt):", fonte8, XBrushes.Black, New XRect(112.638, 420, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteMultiplicadorT, fonte8, XBrushes.Black, New XRect(412.638, 420, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' The general consumption coefficient, in the row where the irrigation layout
                ' prints Kcons_irrig.
                grafico.DrawString("Coeficiente de Consumo (Kcons):", fonte8, XBrushes.Black, New XRect(102.638, 440, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(CoeficienteDeConsumo, fonte8, XBrushes.Black, New XRect(412.638, 440, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Coeficiente de Lançamento (Klanç):", fonte8, XBrushes.Black, New XRect(102.638, 460, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' Klanç here, and PPUlanç two rows below, come from members, where the irrigation
                ' layout prints fixed text.
                grafico.DrawString(CoeficienteDeLancamento, fonte8, XBrushes.Black, New XRect(412.638, 460, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Preço Público Unitário de Captação (PPUcap):", fonte8, XBrushes.Black, New XRect(102.638, 480, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(PrecoPublicoUnitarioDeCaptacao & " R$/m³", fonte8, XBrushes.Black, New XRect(412.638, 480, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonte8, XBrushes.Black, New XRect(102.638, 500, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(PrecoPublicoUnitarioDeConsumo & " R$/m³", fonte8, XBrushes.Black, New XRect(412.638, 500, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonte8, XBrushes.Black, New XRect(102.638, 520, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(PrecoPublicoUnitarioDeLancamento & " R$/Kg", fonte8, XBrushes.Black, New XRect(412.638, 520, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valores Anuais de Cobrança", fonte10, XBrushes.Black, New XRect(227.638, 580, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança pela Captação:", fonte8, XBrushes.Black, New XRect(102.638, 600, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                ' The charge and total rows match the irrigation layout and read the same labels.
                grafico.DrawString(lbl_ValorCobradoCaptacao.Text, fonte8, XBrushes.Black, New XRect(402.638, 600, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança pelo Consumo:", fonte8, XBrushes.Black, New XRect(102.638, 620, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoConsumo.Text, fonte8, XBrushes.Black, New XRect(402.638, 620, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonte8, XBrushes.Black, New XRect(102.638, 640, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoLancamento.Text, fonte8, XBrushes.Black, New XRect(402.638, 640, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                grafico.DrawString("Valor Anual de Cobrança Total:", fonte10, XBrushes.Black, New XRect(102.638, 660, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)
                grafico.DrawString(lbl_ValorCobradoTotal.Text, fonte10, XBrushes.Black, New XRect(402.638, 660, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopLeft)

                ' Same footer as the irrigation layout, timestamped when it is drawn.
                grafico.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonte8, XBrushes.Black, New XRect(0, 813.54, pagina.Width.Point, pagina.Height.Point), XStringFormats.TopCenter)

                ' Writes the file and ends the handler without any message to the user. An
                ' exception during saving, such as a file held open by another program, passes out
                ' of the handler.
                arquivo_pdf.Save(caminho)

            End If

        End If

    End Sub

#End Region

End Class
