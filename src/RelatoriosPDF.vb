' Renders the result of a water-use charge simulation as a one-page A4 PDF, with one Sub for each
' user category: irrigation, sanitation, industry, aquaculture and animal husbandry, and other
' uses and mining. Every Sub follows the same path: it asks for a target name through a
' SaveFileDialog, creates a PdfDocument with fixed metadata, and then draws on the page with
' PDFsharp's XGraphics a header image, two centred titles, three boxed tables and a footer, before
' saving. The values come from the form reached through the base type's name. Each value is first
' assigned to the same-named member that this instance inherits, and the drawing calls then read
' that member. No Sub calls another, and each shares only those inherited members with the rest,
' so any one of them can build a complete report by itself.
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

''' <summary>
''' Inherits the form type whose controls and fields the Subs below use without qualification. Each
''' Sub reads the form through the type name, assigns the values to its own inherited members and
''' then draws those members. Renaming or retyping a member in the base type therefore changes what
''' compiles and what renders in every report here.
''' </summary>
Public Class RelatoriosPDF
    Inherits _01_02_01_00_MetodologiaPropostaUsoInterno
    ''' <summary>
    ''' Holds no logic of its own. Because it does not call MyBase.New explicitly, Visual Basic
    ''' inserts a call to the base type's parameterless constructor, so the inherited form is still
    ''' built as usual before any report Sub runs.
    ''' </summary>
    Sub New()

    End Sub
#Region "Elaboração do Relatório em PDF"
    ''' <summary>
    ''' Builds the irrigation report. The data table has eight rows: use type, class, granted and
    ''' measured abstraction volumes, consumption, irrigation method, crop and the private-reservoir
    ''' flag. The parameter table has fourteen rows, ending with the three unit prices, and the
    ''' charge table has four rows. Rows are 20 points apart, and each table's bottom border sits 20
    ''' points below its last row. Adding a row therefore means moving that bottom border, both
    ''' vertical lines and every later table down by 20.
    ''' </summary>
    Sub relatorioIrrigacaoPDF()
        'Definindo o nome do arquivo
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        ' A fresh dialog is built on every call. Nothing configured here carries over between
        ' reports or between the five Subs.
        Dim dialogoSalvar As SaveFileDialog = New SaveFileDialog()
        ' The suggested name is the use-type text, then a fixed tag, then the day, month and year
        ' joined by dots, then hour, minute and second with h, min and s suffixes. Each number is
        ' concatenated without zero padding, so a time of nine hours, five minutes and three
        ' seconds becomes 9h5min3s. Each part reads Date.Now on its own.
        dialogoSalvar.FileName = tipoDoUsuarioComboBox.Text & "_Uso.Interno_Metodologia.Proposta_" & Date.Now.Day & "." & Date.Now.Month & "." & Date.Now.Year & "_" & Date.Now.Hour & "h" & Date.Now.Minute & "min" & Date.Now.Second & "s"
        'Definindo a extensão do arquivo
        dialogoSalvar.Filter = "Arquivo PDF (*.pdf)|*.pdf"
        ' RestoreDirectory puts the process's current directory back after the dialog closes. The
        ' header image further down is opened by the relative name Cabeca.jpg, which resolves
        ' against the current directory. Browsing to another folder in the dialog could otherwise
        ' change where that image is looked for.
        dialogoSalvar.RestoreDirectory = True
        ' Any result other than OK, such as Cancel or closing the dialog, ends the Sub before a
        ' document exists. Cancelling therefore draws nothing and writes nothing.
        If dialogoSalvar.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return
        End If

        'Salvando o texto em uma variável para poder verificar se o arquivo
        'foi salvo ou não
        Dim saveFilePath As String = dialogoSalvar.FileName

        ' A second guard. An empty name also ends the Sub, so PdfDocument.Save is only reached
        ' with a non-empty path.
        If saveFilePath = "" Then
            Return
        End If

        'Definindo o documento em pdf
        Dim PdfArquivo As New PdfDocument()

        'Coloca o nome dos autores e outras informações
        PdfArquivo.Info.Title = "Criado por Autor Exemplo"
        ' The document information entries are fixed text and identical in all five Subs. Only
        ' CreationDate varies, taking the moment the document object is being filled in.
        PdfArquivo.Info.Author = "Empresa Exemplo"
        PdfArquivo.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
        PdfArquivo.Info.CreationDate = Date.Now
        PdfArquivo.Info.Subject = "Simulando valores de cobrança pelo uso da água"

        'Cria uma página
        Dim pagina1 As PdfPage = PdfArquivo.AddPage()
        ' A4 portrait gives a page of about 595.28 by 841.89 points. All coordinates below are
        ' points measured from the top-left corner with y growing downward, which is the XGraphics
        ' default. They are tuned to this size, so changing Size or Orientation would leave the
        ' header, tables and footer misplaced.
        pagina1.Size = PageSize.A4
        pagina1.Orientation = PageOrientation.Portrait

        'Cria o desenho da página
        Dim desenho As XGraphics = XGraphics.FromPdfPage(pagina1)

        'Coloca a foto do cabeça em cima do PDF
        Using imagemCabeca As XImage = XImage.FromFile("Cabeca.jpg")
            ' The header image is stretched to the full page width of 595.275 points and a fixed
            ' height of 60, starting 28.35 points (one centimetre) from the top. It covers y 28.35
            ' to 88.35, just above the titles centred near y 106 and 126. Using releases the
            ' XImage at End Using, even if drawing throws.
            desenho.DrawImage(imagemCabeca, 0, 28.35, 595.275, 60)
        End Using

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela1 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The frame of table 1 uses a black pen at its default width. The top border is at y 138,
        ' a line at 158 closes the 20-point heading row, and the bottom border is at 320. All
        ' three span x 98 to 498, which centres the 400-point-wide table on the 595.275-point page
        ' to within about 0.4 points. The value 320 is the last data row at 300 plus 20.
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 138), New Point(498, 138))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 158), New Point(498, 158))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 320), New Point(498, 320))

        'Cria linhas verticais da tabela 1
        Dim linhaVerticalTabela As New XPen(XColor.FromArgb(0, 0, 0))
        ' The two verticals join the ends of the top and bottom borders. There is no inner
        ' vertical line, so the label and value columns are separated only by their x positions.
        desenho.DrawLine(linhaVerticalTabela, New Point(98, 138), New Point(98, 320))
        desenho.DrawLine(linhaVerticalTabela, New Point(498, 138), New Point(498, 320))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 2 starts 18 points below the bottom of table 1 (338 against 320). Its heading line
        ' is at 358 and its bottom at 640, enclosing fourteen 20-point rows from 360 to 620.
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 338), New Point(498, 338))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 358), New Point(498, 358))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 640), New Point(498, 640))

        'Cria linhas verticais da tabela 2
        Dim linhaVerticalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals run from 338 to 640, so they must move together with the top and bottom
        ' borders of table 2 whenever a row is added or removed.
        desenho.DrawLine(linhaVerticalTabela2, New Point(98, 338), New Point(98, 640))
        desenho.DrawLine(linhaVerticalTabela2, New Point(498, 338), New Point(498, 640))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 3 spans 658 to 760: the heading row ends at 678, and four result rows run from 680
        ' to 740, so 760 is 740 plus 20. Another 18-point gap separates it from table 2.
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 658), New Point(498, 658))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 678), New Point(498, 678))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 760), New Point(498, 760))

        'Cria linhas verticais da tabela 3
        Dim linhaVerticalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' These vertical ends must match 658 and 760 exactly, or the corners of the box will not
        ' close.
        desenho.DrawLine(linhaVerticalTabela3, New Point(98, 658), New Point(98, 760))
        desenho.DrawLine(linhaVerticalTabela3, New Point(498, 658), New Point(498, 760))


        'Fontes que vou usar no texto
        Dim fonteTexto12 As New XFont("Calibri", 12)
        ' Three fonts are created once and reused by every DrawString: regular 12 for labels and
        ' values, bold 12 for table headings and the total row, and bold 14 for the two page
        ' titles.
        Dim fonteTitulo As New XFont("Calibri", 12, XFontStyle.Bold)
        Dim fonteTituloTexto As New XFont("Calibri", 14, XFontStyle.Bold)


        ' The title rectangle is the whole page shifted up by 315 points, and
        ' XStringFormats.Center centres the text in it both ways. The title's vertical centre is
        ' therefore -315 + 841.89 / 2 ≈ 105.9, and it is centred horizontally on the page. The
        ' subtitle's offset of -295 puts it 20 points lower, at about 125.9.
        desenho.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTituloTexto, XBrushes.Black, New XRect(0, -315, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)
        desenho.DrawString("(Uso Interno - Metodologia Proposta)", fonteTituloTexto, XBrushes.Black, New XRect(0, -295, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)

        'Chamando os valores do primeiro formulário
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        ' Each data value is read from the form through the type name and assigned to the
        ' same-named inherited member before it is drawn. Combo boxes contribute their
        ' SelectedItem and text boxes their Text, so the report shows exactly what the form holds
        ' at this moment.
        classeDoCorpoHidricoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.classeDoCorpoHidricoComboBox.SelectedItem
        volumeAnualDeCaptacaoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoOutorgadoTextBox.Text
        volumeAnualDeCaptacaoMedidoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoMedidoTextBox.Text
        volumeAnualDeConsumoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeConsumoTextBox.Text
        metodoDeIrrigacaoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.metodoDeIrrigacaoComboBox.SelectedItem
        tipoDeCultivoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDeCultivoComboBox.SelectedItem
        ' captacaoEmReservatorioPrivadoSimOuNao is a field, not a control. The text printed for it
        ' is whatever its ToString returns, so its wording comes from that member's value and
        ' type.
        captacaoEmReservatorioPrivadoSimOuNao = _01_02_01_00_MetodologiaPropostaUsoInterno.captacaoEmReservatorioPrivadoSimOuNao.ToString


        ' The heading has a fixed left x of 225.638 that is not computed from the text width, so
        ' changing the wording or font will not keep it centred. Its y of 140 is two points below
        ' the top border at 138. Every row after it advances 20 points.
        desenho.DrawString("Dados do Empreendimento", fonteTitulo, XBrushes.Black, New XRect(225.638, 140, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' Labels start at x 102.638, 4.638 points inside the left border. TopLeft places the
        ' text's top-left corner at the rectangle's origin, and the page-sized width and height
        ' only bound the rectangle. DrawString does not wrap, so each entry stays on one line.
        desenho.DrawString("Tipo de uso:", fonteTexto12, XBrushes.Black, New XRect(102.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' Data values in this report start at x 312.638, 50 points further left than in the other
        ' four reports. Combo-box values are drawn bare, without any unit.
        desenho.DrawString(tipoDoUsuarioComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(312.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Classe:", fonteTexto12, XBrushes.Black, New XRect(102.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(classeDoCorpoHidricoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(312.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Vol. de Captação Outorgado (Qcap.out):", fonteTexto12, XBrushes.Black, New XRect(102.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The unit m³/ano is appended to the raw text-box text. Whatever was typed, including its
        ' digit grouping and decimal separator, appears unchanged before the unit.
        desenho.DrawString(volumeAnualDeCaptacaoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(312.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Vol. de Captação Medido (Qcap.med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoMedidoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(312.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Consumo (Qcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeConsumoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(312.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Método de Irrigação:", fonteTexto12, XBrushes.Black, New XRect(102.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(metodoDeIrrigacaoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(312.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Tipo de Cultivo:", fonteTexto12, XBrushes.Black, New XRect(102.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(tipoDeCultivoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(312.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Captação em reservatório privado?", fonteTexto12, XBrushes.Black, New XRect(102.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' This is the last data row, at y 300. Its text sits inside the box that the bottom border
        ' at 320 closes.
        desenho.DrawString(captacaoEmReservatorioPrivadoSimOuNao, fonteTexto12, XBrushes.Black, New XRect(312.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do segundo formulário
        coeficienteDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeCaptacao.ToString
        ' Each parameter is turned into a string with ToString and no format argument. The printed
        ' digits and decimal separator are therefore exactly what the source member's ToString
        ' produces, with no rounding applied here.
        coeficienteDeClasseDoCorpoHidrico = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeClasseDoCorpoHidrico.ToString
        coeficienteDeEficienciaDoUsoDaAgua = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeEficienciaDoUsoDaAgua.ToString
        coeficienteSistemaDeIrrigacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteSistemaDeIrrigacao.ToString
        coeficienteDeManejo = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeManejo.ToString
        coeficienteRural = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteRural.ToString
        coeficienteDeOutorga = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeOutorga.ToString
        coeficienteDeMedicao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeMedicao.ToString
        coeficienteDeDisponibilizacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeDisponibilizacao.ToString
        coeficienteDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeLancamento.ToString
        ' The irrigation report uses the irrigation-specific consumption coefficient, together
        ' with the irrigation-system, management and rural coefficients read above. Other reports
        ' read different members at this point.
        coeficienteDeConsumoDeIrrigacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeConsumoDeIrrigacao.ToString

        'Chamando os valores do terceiro formulário
        precoPublicoUnitarioDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeCaptacao.ToString
        ' The three unit prices are read into inherited fields in the same way as the coefficients
        ' and printed at the end of table 2.
        precoPublicoUnitarioDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeConsumo.ToString
        precoPublicoUnitarioDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeLancamento.ToString

        ' The heading sits at y 340, two points below the top border of table 2. The parameter
        ' values below align at x 412.638, well right of the data values, leaving room for the
        ' longer coefficient labels.
        desenho.DrawString("Valores dos Parâmetros", fonteTitulo, XBrushes.Black, New XRect(237.638, 340, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Captação (Kcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeCaptacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Classe (Kclasse):", fonteTexto12, XBrushes.Black, New XRect(102.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeClasseDoCorpoHidrico, fonteTexto12, XBrushes.Black, New XRect(412.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Eficiência (Keficiencia):", fonteTexto12, XBrushes.Black, New XRect(102.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeEficienciaDoUsoDaAgua, fonteTexto12, XBrushes.Black, New XRect(412.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente do Sistema de Irrigação (Ksistema):", fonteTexto12, XBrushes.Black, New XRect(102.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteSistemaDeIrrigacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Manejo (Kmanejo):", fonteTexto12, XBrushes.Black, New XRect(102.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeManejo, fonteTexto12, XBrushes.Black, New XRect(412.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente Rural (Krural):", fonteTexto12, XBrushes.Black, New XRect(102.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteRural, fonteTexto12, XBrushes.Black, New XRect(412.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Outorga (Kout):", fonteTexto12, XBrushes.Black, New XRect(102.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeOutorga, fonteTexto12, XBrushes.Black, New XRect(412.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Medição (Kmed):", fonteTexto12, XBrushes.Black, New XRect(102.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeMedicao, fonteTexto12, XBrushes.Black, New XRect(412.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Disponibilização (Kextra_med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeDisponibilizacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeLancamento, fonteTexto12, XBrushes.Black, New XRect(412.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Consumo na Irrigação (Kcons_irrig):", fonteTexto12, XBrushes.Black, New XRect(102.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' This is the last coefficient row, at 560. The three price rows follow at 580, 600 and
        ' 620, and the border at 640 closes the table.
        desenho.DrawString(coeficienteDeConsumoDeIrrigacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The abstraction and consumption prices are labelled R$/m³, while the discharge price
        ' below is labelled R$/Kg. Only the suffix text differs; each value is drawn exactly as
        ' read.
        desenho.DrawString(precoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 620, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeLancamento & " R$/Kg", fonteTexto12, XBrushes.Black, New XRect(412.638, 620, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do quinto formulário

        resultadoDoValorCobradoDeCaptacaoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeCaptacaoLabel.Text
        ' The four charges are copied as Label Text, which is already formatted by the form. This
        ' report performs no arithmetic, so it does not recompute the total from the three
        ' components; it prints the form's figures as shown.
        resultadoValorCobradoDeConsumoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoValorCobradoDeConsumoLabel.Text
        resultadoDoValorCobradoDeLacamentoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeLacamentoLabel.Text
        resultadoDoValorCobradoTotalLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoTotalLabel.Text

        ' The heading sits at y 660, inside table 3. The result values align at x 402.638, ten
        ' points left of the parameter values.
        desenho.DrawString("Valores Anuais de Cobrança", fonteTitulo, XBrushes.Black, New XRect(227.638, 660, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto12, XBrushes.Black, New XRect(102.638, 680, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeCaptacaoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 680, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Consumo:", fonteTexto12, XBrushes.Black, New XRect(102.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoValorCobradoDeConsumoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto12, XBrushes.Black, New XRect(102.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeLacamentoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The total row uses the bold 12-point heading font for both its label and its value,
        ' which sets it apart from the three component charges above it.
        desenho.DrawString("Valor Anual de Cobrança Total:", fonteTitulo, XBrushes.Black, New XRect(102.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoTotalLabel.Text, fonteTitulo, XBrushes.Black, New XRect(402.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The footer is centred horizontally through TopCenter over a full-width rectangle. Its
        ' top is at y 813.54, which is 841.89 − 28.35 and mirrors the one-centimetre offset of the
        ' header. ToShortDateString follows the current culture, and hour and minute are not
        ' padded.
        desenho.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonteTexto12, XBrushes.Black, New XRect(0, 813.54, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopCenter)

        ' This is the only place a file is written, so every earlier Return leaves the disk
        ' untouched. SaveFileDialog has already asked about overwriting, with its default
        ' OverwritePrompt behaviour.
        PdfArquivo.Save(saveFilePath)
    End Sub

    ''' <summary>
    ''' Builds the sanitation report, which has the tallest data table. Its twelve rows add
    ''' discharge, dilution, unavailable and consumption volumes, the SNIS flag, per-capita
    ''' consumption and the two loss indices. Table 1 therefore reaches y 400, and tables 2 and 3
    ''' begin exactly at 400 and 700, sharing a border with the table above instead of leaving the
    ''' 18-point gap of the irrigation layout.
    ''' </summary>
    Sub relatorioSaneamentoPDF()
        'Definindo o nome do arquivo
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        Dim dialogoSalvar As SaveFileDialog = New SaveFileDialog()
        ' The naming scheme matches every other report. Only the selected use-type text and the
        ' clock tell the suggestions apart.
        dialogoSalvar.FileName = tipoDoUsuarioComboBox.Text & "_Uso.Interno_Metodologia.Proposta_" & Date.Now.Day & "." & Date.Now.Month & "." & Date.Now.Year & "_" & Date.Now.Hour & "h" & Date.Now.Minute & "min" & Date.Now.Second & "s"
        'Definindo a extensão do arquivo
        dialogoSalvar.Filter = "Arquivo PDF (*.pdf)|*.pdf"
        ' Restoring the directory matters here as well, because the header image below is again
        ' opened by the relative name Cabeca.jpg.
        dialogoSalvar.RestoreDirectory = True
        ' Returning on anything but OK keeps the whole drawing sequence from running when the user
        ' cancels.
        If dialogoSalvar.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return
        End If

        'Salvando o texto em uma variável para poder verificar se o arquivo
        'foi salvo ou não
        Dim saveFilePath As String = dialogoSalvar.FileName

        ' The empty-name guard repeats here, so Save is never called with an empty path.
        If saveFilePath = "" Then
            Return
        End If

        'Definindo o documento em pdf
        Dim PdfArquivo As New PdfDocument()

        'Coloca o nome dos autores e outras informações
        PdfArquivo.Info.Title = "Criado por Autor Exemplo"
        ' The metadata is identical to the other reports. A PDF reader's document properties
        ' cannot tell the five categories apart; only the page content differs.
        PdfArquivo.Info.Author = "Empresa Exemplo"
        PdfArquivo.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
        PdfArquivo.Info.CreationDate = Date.Now
        PdfArquivo.Info.Subject = "Simulando valores de cobrança pelo uso da água"

        'Cria uma página
        Dim pagina1 As PdfPage = PdfArquivo.AddPage()
        ' The sanitation layout fills more of the page than any other and ends at y 800. It fits
        ' only on A4 portrait, whose height is about 841.89 points.
        pagina1.Size = PageSize.A4
        pagina1.Orientation = PageOrientation.Portrait

        'Cria o desenho da página
        Dim desenho As XGraphics = XGraphics.FromPdfPage(pagina1)

        'Coloca a foto do cabeça em cima do PDF
        Using imagemCabeca As XImage = XImage.FromFile("Cabeca.jpg")
            ' The header image geometry is the same as elsewhere, from y 28.35 to 88.35 across the
            ' full width.
            desenho.DrawImage(imagemCabeca, 0, 28.35, 595.275, 60)
        End Using

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela1 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The frame of table 1 runs from 138 to 400: a heading row from 138 to 158 and twelve data
        ' rows from 160 to 380, with the bottom at 380 + 20.
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 138), New Point(498, 138))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 158), New Point(498, 158))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 400), New Point(498, 400))

        'Cria linhas verticais da tabela 1
        Dim linhaVerticalTabela As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals cover the full height of table 1, from 138 to 400.
        desenho.DrawLine(linhaVerticalTabela, New Point(98, 138), New Point(98, 400))
        desenho.DrawLine(linhaVerticalTabela, New Point(498, 138), New Point(498, 400))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' This horizontal at y 400 coincides with the bottom of table 1, so the two tables touch.
        ' The heading line at 420 and the bottom at 700 enclose fourteen rows from 422 to 682.
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 400), New Point(498, 400))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 420), New Point(498, 420))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 700), New Point(498, 700))

        'Cria linhas verticais da tabela 2
        Dim linhaVerticalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals of table 2 run from 400 to 700 and continue straight on from those of
        ' table 1, so on the page they look like one long box.
        desenho.DrawLine(linhaVerticalTabela2, New Point(98, 400), New Point(98, 700))
        desenho.DrawLine(linhaVerticalTabela2, New Point(498, 400), New Point(498, 700))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 3 likewise starts on the bottom border of table 2, at 700. Its heading line at 720
        ' and bottom at 800 leave 13.54 points before the footer at 813.54.
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 700), New Point(498, 700))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 720), New Point(498, 720))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 800), New Point(498, 800))

        'Cria linhas verticais da tabela 3
        Dim linhaVerticalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        desenho.DrawLine(linhaVerticalTabela3, New Point(98, 698), New Point(98, 800))
        desenho.DrawLine(linhaVerticalTabela3, New Point(498, 698), New Point(498, 800))


        'Fontes que vou usar no texto
        Dim fonteTexto12 As New XFont("Calibri", 12)
        Dim fonteTitulo As New XFont("Calibri", 12, XFontStyle.Bold)
        Dim fonteTituloTexto As New XFont("Calibri", 14, XFontStyle.Bold)


        ' Title and subtitle use the same centred rectangles as the other reports, landing near y
        ' 106 and 126.
        desenho.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTituloTexto, XBrushes.Black, New XRect(0, -315, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)
        desenho.DrawString("(Uso Interno - Metodologia Proposta)", fonteTituloTexto, XBrushes.Black, New XRect(0, -295, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)

        'Chamando os valores do primeiro formulário
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        classeDoCorpoHidricoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.classeDoCorpoHidricoComboBox.SelectedItem
        volumeAnualDeCaptacaoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoOutorgadoTextBox.Text
        volumeAnualDeCaptacaoMedidoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoMedidoTextBox.Text
        volumeAnualDeLancamentoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeLancamentoOutorgadoTextBox.Text
        ' Besides the shared volumes, sanitation reads the dilution and unavailable volumes.
        ' volumeAnualIndiponivelTextBox is referred to under exactly that spelling.
        volumeAnualDeDiluicaoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeDiluicaoTextBox.Text
        volumeAnualIndiponivelTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualIndiponivelTextBox.Text
        volumeAnualDeConsumoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeConsumoTextBox.Text
        ' indicesNoSNISSimOuNao is a field rendered with ToString, like the reservoir flag in the
        ' irrigation and aquaculture reports. Its printed text is whatever that conversion yields.
        indicesNoSNISSimOuNao = _01_02_01_00_MetodologiaPropostaUsoInterno.indicesNoSNISSimOuNao.ToString
        consumoPerCapitaTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.consumoPerCapitaTextBox.Text
        indiceDePerdasNaDistribuicaoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.indiceDePerdasNaDistribuicaoTextBox.Text
        ' The per-capita consumption and the two loss indices are read as raw Text. They are
        ' printed with suffixes below and are never parsed here.
        indiceDePerdasNoFaturamentoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.indiceDePerdasNoFaturamentoTextBox.Text

        ' The heading sits at y 140, two points below the top border at 138, like the irrigation
        ' layout. The industry and other-use layouts instead start 20 points lower.
        desenho.DrawString("Dados do Empreendimento", fonteTitulo, XBrushes.Black, New XRect(225.638, 140, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Tipo de uso:", fonteTexto12, XBrushes.Black, New XRect(102.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' Values start at x 362.638, 50 points further right than in the irrigation report,
        ' leaving room for long labels such as the SNIS question.
        desenho.DrawString(tipoDoUsuarioComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Classe:", fonteTexto12, XBrushes.Black, New XRect(102.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(classeDoCorpoHidricoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Outorgado (Qcap.out):", fonteTexto12, XBrushes.Black, New XRect(102.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Medido (Qcap.med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoMedidoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Lançamento (Qlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeLancamentoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Diluição (Qdil):", fonteTexto12, XBrushes.Black, New XRect(102.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeDiluicaoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume Indisponível (Qindisponível):", fonteTexto12, XBrushes.Black, New XRect(102.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualIndiponivelTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Consumo (Qcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeConsumoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Os valores dos índices constam no SNIS?", fonteTexto12, XBrushes.Black, New XRect(102.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(indicesNoSNISSimOuNao, fonteTexto12, XBrushes.Black, New XRect(362.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Consumo per Capita (CPC):", fonteTexto12, XBrushes.Black, New XRect(102.638, 340, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' Per-capita consumption gets the suffix L/hab.dia and the two loss indices get %. Each
        ' suffix is appended to the raw text, so a value typed with its own % sign would show two.
        desenho.DrawString(consumoPerCapitaTextBox.Text & " L/hab.dia", fonteTexto12, XBrushes.Black, New XRect(362.638, 340, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Índice de perdas na distribuição (Pd):", fonteTexto12, XBrushes.Black, New XRect(102.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(indiceDePerdasNaDistribuicaoTextBox.Text & " %", fonteTexto12, XBrushes.Black, New XRect(362.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Índice de perdas no faturamento (Pf):", fonteTexto12, XBrushes.Black, New XRect(102.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' This is the last data row, at 380. The border at 400 closes table 1 and, at the same y,
        ' opens table 2.
        desenho.DrawString(indiceDePerdasNoFaturamentoTextBox.Text & " %", fonteTexto12, XBrushes.Black, New XRect(362.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do segundo formulário
        coeficienteDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeCaptacao.ToString
        coeficienteDeClasseDoCorpoHidrico = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeClasseDoCorpoHidrico.ToString
        coeficienteDeEficienciaDoUsoDaAgua = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeEficienciaDoUsoDaAgua.ToString
        ' The sanitation-specific coefficients here cover per-capita consumption, operational
        ' management and system management. Consumption uses the general coeficienteDeConsumo
        ' rather than the irrigation one.
        coeficienteDeConsumoPerCapita = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeConsumoPerCapita.ToString
        coeficienteDeGestaoOperacional = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeGestaoOperacional.ToString
        coeficienteDeGestaoDoSistema = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeGestaoDoSistema.ToString
        coeficienteDeOutorga = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeOutorga.ToString
        coeficienteDeMedicao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeMedicao.ToString
        coeficienteDeDisponibilizacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeDisponibilizacao.ToString
        coeficienteDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeLancamento.ToString
        coeficienteDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeConsumo.ToString

        'Chamando os valores do terceiro formulário
        precoPublicoUnitarioDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeCaptacao.ToString
        precoPublicoUnitarioDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeConsumo.ToString
        precoPublicoUnitarioDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeLancamento.ToString

        ' The heading sits at y 402, two points below the shared border at 400. The parameter rows
        ' that follow run from 422 in 20-point steps.
        desenho.DrawString("Valores dos Parâmetros", fonteTitulo, XBrushes.Black, New XRect(237.638, 402, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Captação (Kcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 422, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeCaptacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 422, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Classe (Kclasse):", fonteTexto12, XBrushes.Black, New XRect(102.638, 442, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeClasseDoCorpoHidrico, fonteTexto12, XBrushes.Black, New XRect(412.638, 442, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Eficiência (Keficiencia):", fonteTexto12, XBrushes.Black, New XRect(102.638, 462, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeEficienciaDoUsoDaAgua, fonteTexto12, XBrushes.Black, New XRect(412.638, 462, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Consumo per Capita (Kcpc):", fonteTexto12, XBrushes.Black, New XRect(102.638, 482, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeConsumoPerCapita, fonteTexto12, XBrushes.Black, New XRect(412.638, 482, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Gestão Operacional (Ko):", fonteTexto12, XBrushes.Black, New XRect(102.638, 502, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeGestaoOperacional, fonteTexto12, XBrushes.Black, New XRect(412.638, 502, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Gestão do Sistema (Kgs):", fonteTexto12, XBrushes.Black, New XRect(102.638, 522, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeGestaoDoSistema, fonteTexto12, XBrushes.Black, New XRect(412.638, 522, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Outorga (Kout):", fonteTexto12, XBrushes.Black, New XRect(102.638, 542, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeOutorga, fonteTexto12, XBrushes.Black, New XRect(412.638, 542, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Medição (Kmed):", fonteTexto12, XBrushes.Black, New XRect(102.638, 562, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeMedicao, fonteTexto12, XBrushes.Black, New XRect(412.638, 562, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Disponibilização (Kextra_med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 582, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeDisponibilizacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 582, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 602, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeLancamento, fonteTexto12, XBrushes.Black, New XRect(412.638, 602, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Consumo (Kcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 622, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The general consumption coefficient is the last coefficient row, at 622. The prices
        ' follow at 642, 662 and 682, and the border at 700 closes the table.
        desenho.DrawString(coeficienteDeConsumo, fonteTexto12, XBrushes.Black, New XRect(412.638, 622, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 642, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 642, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 662, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 662, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 682, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The discharge price is again labelled R$/Kg, the two others R$/m³.
        desenho.DrawString(precoPublicoUnitarioDeLancamento & " R$/Kg", fonteTexto12, XBrushes.Black, New XRect(412.638, 682, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do quinto formulário

        resultadoDoValorCobradoDeCaptacaoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeCaptacaoLabel.Text
        ' As in the other reports, the charges are taken ready-formatted from the form's labels,
        ' not computed here.
        resultadoValorCobradoDeConsumoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoValorCobradoDeConsumoLabel.Text
        resultadoDoValorCobradoDeLacamentoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeLacamentoLabel.Text
        resultadoDoValorCobradoTotalLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoTotalLabel.Text

        ' The heading sits at y 702, just below the shared border at 700. The four results follow
        ' from 722 to 782.
        desenho.DrawString("Valores Anuais de Cobrança", fonteTitulo, XBrushes.Black, New XRect(227.638, 702, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto12, XBrushes.Black, New XRect(102.638, 722, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeCaptacaoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 722, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Consumo:", fonteTexto12, XBrushes.Black, New XRect(102.638, 742, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoValorCobradoDeConsumoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 742, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto12, XBrushes.Black, New XRect(102.638, 762, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeLacamentoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 762, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança Total:", fonteTitulo, XBrushes.Black, New XRect(102.638, 782, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The bold total row at 782 is the last line inside table 3, whose bottom border is at
        ' 800.
        desenho.DrawString(resultadoDoValorCobradoTotalLabel.Text, fonteTitulo, XBrushes.Black, New XRect(402.638, 782, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The footer uses the same position as in the other reports. Here it sits only 13.54
        ' points below the bottom of table 3, the tightest spacing of the five layouts.
        desenho.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonteTexto12, XBrushes.Black, New XRect(0, 813.54, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopCenter)

        ' The document is written only after all three tables are complete, so a failure while
        ' drawing leaves no partial file at the chosen path.
        PdfArquivo.Save(saveFilePath)
    End Sub

    ''' <summary>
    ''' Builds the industry report. It moves table 1 down by 20 points (top border at 158 instead of
    ''' 138) and fills it with ten data rows ending in the two reuse selections. Its parameter table
    ''' places the two reuse index members in the rows labelled Kint and Kext, where other reports
    ''' show sector-specific coefficients.
    ''' </summary>
    Sub relatorioIndustriaPDF()
        'Definindo o nome do arquivo
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        Dim dialogoSalvar As SaveFileDialog = New SaveFileDialog()
        ' Same naming scheme as the other reports.
        dialogoSalvar.FileName = tipoDoUsuarioComboBox.Text & "_Uso.Interno_Metodologia.Proposta_" & Date.Now.Day & "." & Date.Now.Month & "." & Date.Now.Year & "_" & Date.Now.Hour & "h" & Date.Now.Minute & "min" & Date.Now.Second & "s"
        'Definindo a extensão do arquivo
        dialogoSalvar.Filter = "Arquivo PDF (*.pdf)|*.pdf"
        ' The relative path of the header image again depends on the current directory being
        ' restored after the dialog.
        dialogoSalvar.RestoreDirectory = True
        ' Cancelling ends the Sub before any PDF object exists.
        If dialogoSalvar.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return
        End If

        'Salvando o texto em uma variável para poder verificar se o arquivo
        'foi salvo ou não
        Dim saveFilePath As String = dialogoSalvar.FileName

        ' An empty path ends the Sub, as in every report.
        If saveFilePath = "" Then
            Return
        End If

        'Definindo o documento em pdf
        Dim PdfArquivo As New PdfDocument()

        'Coloca o nome dos autores e outras informações
        PdfArquivo.Info.Title = "Criado por Autor Exemplo"
        ' Identical metadata to the other four reports.
        PdfArquivo.Info.Author = "Empresa Exemplo"
        PdfArquivo.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
        PdfArquivo.Info.CreationDate = Date.Now
        PdfArquivo.Info.Subject = "Simulando valores de cobrança pelo uso da água"

        'Cria uma página
        Dim pagina1 As PdfPage = PdfArquivo.AddPage()
        ' Tables here end at y 800, like the sanitation layout, so the page must stay A4 portrait.
        pagina1.Size = PageSize.A4
        pagina1.Orientation = PageOrientation.Portrait

        'Cria o desenho da página
        Dim desenho As XGraphics = XGraphics.FromPdfPage(pagina1)

        'Coloca a foto do cabeça em cima do PDF
        Using imagemCabeca As XImage = XImage.FromFile("Cabeca.jpg")
            ' Same header strip from 28.35 to 88.35. Because table 1 starts at 158, the gap
            ' between the subtitle near 126 and the table is 20 points larger than in the
            ' irrigation report.
            desenho.DrawImage(imagemCabeca, 0, 28.35, 595.275, 60)
        End Using

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela1 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The frame of table 1 runs from 158 to 380: a heading row from 158 to 178 and ten data
        ' rows from 180 to 360.
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 158), New Point(498, 158))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 178), New Point(498, 178))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 380), New Point(498, 380))

        'Cria linhas verticais da tabela 1
        Dim linhaVerticalTabela As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals span 158 to 380, following the lowered top border.
        desenho.DrawLine(linhaVerticalTabela, New Point(98, 158), New Point(98, 380))
        desenho.DrawLine(linhaVerticalTabela, New Point(498, 158), New Point(498, 380))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 2 starts 18 points below table 1, at 398. Its heading line is at 418 and its
        ' bottom at 680, enclosing thirteen rows from 420 to 660.
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 398), New Point(498, 398))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 418), New Point(498, 418))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 680), New Point(498, 680))

        'Cria linhas verticais da tabela 2
        Dim linhaVerticalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals run from 398 to 680 to match the borders of table 2.
        desenho.DrawLine(linhaVerticalTabela2, New Point(98, 398), New Point(98, 680))
        desenho.DrawLine(linhaVerticalTabela2, New Point(498, 398), New Point(498, 680))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 3 spans 698 to 800: a heading line at 718 and four results from 720 to 780.
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 698), New Point(498, 698))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 718), New Point(498, 718))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 800), New Point(498, 800))

        'Cria linhas verticais da tabela 3
        Dim linhaVerticalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals of table 3 match its top at 698 and bottom at 800.
        desenho.DrawLine(linhaVerticalTabela3, New Point(98, 698), New Point(98, 800))
        desenho.DrawLine(linhaVerticalTabela3, New Point(498, 698), New Point(498, 800))


        'Fontes que vou usar no texto
        Dim fonteTexto12 As New XFont("Calibri", 12)
        Dim fonteTitulo As New XFont("Calibri", 12, XFontStyle.Bold)
        Dim fonteTituloTexto As New XFont("Calibri", 14, XFontStyle.Bold)


        ' The title positions do not depend on where table 1 starts, so they are unchanged from
        ' the other layouts.
        desenho.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTituloTexto, XBrushes.Black, New XRect(0, -315, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)
        desenho.DrawString("(Uso Interno - Metodologia Proposta)", fonteTituloTexto, XBrushes.Black, New XRect(0, -295, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)

        'Chamando os valores do primeiro formulário
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        classeDoCorpoHidricoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.classeDoCorpoHidricoComboBox.SelectedItem
        volumeAnualDeCaptacaoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoOutorgadoTextBox.Text
        volumeAnualDeCaptacaoMedidoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoMedidoTextBox.Text
        volumeAnualDeLancamentoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeLancamentoOutorgadoTextBox.Text
        volumeAnualDeDiluicaoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeDiluicaoTextBox.Text
        volumeAnualIndiponivelTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualIndiponivelTextBox.Text
        volumeAnualDeConsumoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeConsumoTextBox.Text
        ' The two reuse values printed in the data table are the selected combo items, that is,
        ' their display text.
        indiceDeReutilizacaoDeAguaComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.indiceDeReutilizacaoDeAguaComboBox.SelectedItem
        ' The parameter table below instead prints indiceDeReutilizacaoDeAgua and
        ' indiceDeAguaDeReuso, read through ToString. The same topic therefore appears once as a
        ' selection and once as a number.
        indiceDeAguaDeReusoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.indiceDeAguaDeReusoComboBox.SelectedItem

        ' The heading sits at y 160, two points below the lowered top border at 158. Every data
        ' row is 20 points lower than its counterpart in the sanitation report.
        desenho.DrawString("Dados do Empreendimento", fonteTitulo, XBrushes.Black, New XRect(225.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Tipo de uso:", fonteTexto12, XBrushes.Black, New XRect(102.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(tipoDoUsuarioComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Classe:", fonteTexto12, XBrushes.Black, New XRect(102.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(classeDoCorpoHidricoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Outorgado (Qcap.out):", fonteTexto12, XBrushes.Black, New XRect(102.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Medido (Qcap.med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoMedidoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Lançamento (Qlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeLancamentoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Diluição (Qdil):", fonteTexto12, XBrushes.Black, New XRect(102.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeDiluicaoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume Indisponível (Qindisponível):", fonteTexto12, XBrushes.Black, New XRect(102.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualIndiponivelTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Consumo (Qcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeConsumoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Índice de reutilização de água:", fonteTexto12, XBrushes.Black, New XRect(102.638, 340, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The two reuse rows sit at 340 and 360, the last rows before the border at 380.
        desenho.DrawString(indiceDeReutilizacaoDeAguaComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 340, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Índice de água de reuso:", fonteTexto12, XBrushes.Black, New XRect(102.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(indiceDeAguaDeReusoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do segundo formulário
        coeficienteDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeCaptacao.ToString
        coeficienteDeClasseDoCorpoHidrico = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeClasseDoCorpoHidrico.ToString
        coeficienteDeEficienciaDoUsoDaAgua = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeEficienciaDoUsoDaAgua.ToString
        ' This is the only report that reads the reuse index members into the parameter list. It
        ' reads no sector-specific coefficient besides them.
        indiceDeReutilizacaoDeAgua = _01_02_01_00_MetodologiaPropostaUsoInterno.indiceDeReutilizacaoDeAgua.ToString
        indiceDeAguaDeReuso = _01_02_01_00_MetodologiaPropostaUsoInterno.indiceDeAguaDeReuso.ToString
        coeficienteDeOutorga = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeOutorga.ToString
        coeficienteDeMedicao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeMedicao.ToString
        coeficienteDeDisponibilizacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeDisponibilizacao.ToString
        coeficienteDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeLancamento.ToString
        coeficienteDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeConsumo.ToString

        'Chamando os valores do terceiro formulário
        precoPublicoUnitarioDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeCaptacao.ToString
        precoPublicoUnitarioDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeConsumo.ToString
        precoPublicoUnitarioDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeLancamento.ToString

        ' The heading sits at y 400, two points below the top of table 2 at 398. The parameter
        ' values again align at x 412.638.
        desenho.DrawString("Valores dos Parâmetros", fonteTitulo, XBrushes.Black, New XRect(237.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Captação (Kcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeCaptacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Classe (Kclasse):", fonteTexto12, XBrushes.Black, New XRect(102.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeClasseDoCorpoHidrico, fonteTexto12, XBrushes.Black, New XRect(412.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Eficiência (Keficiencia):", fonteTexto12, XBrushes.Black, New XRect(102.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeEficienciaDoUsoDaAgua, fonteTexto12, XBrushes.Black, New XRect(412.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de reutilização de água (Kint):", fonteTexto12, XBrushes.Black, New XRect(102.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The row labelled Kint shows indiceDeReutilizacaoDeAgua, and the next row, labelled Kext,
        ' shows indiceDeAguaDeReuso. Labels and members are paired only by their order in this
        ' Sub.
        desenho.DrawString(indiceDeReutilizacaoDeAgua, fonteTexto12, XBrushes.Black, New XRect(412.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de água de reuso (Kext):", fonteTexto12, XBrushes.Black, New XRect(102.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(indiceDeAguaDeReuso, fonteTexto12, XBrushes.Black, New XRect(412.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Outorga (Kout):", fonteTexto12, XBrushes.Black, New XRect(102.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeOutorga, fonteTexto12, XBrushes.Black, New XRect(412.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Medição (Kmed):", fonteTexto12, XBrushes.Black, New XRect(102.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeMedicao, fonteTexto12, XBrushes.Black, New XRect(412.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Disponibilização (Kextra_med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeDisponibilizacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeLancamento, fonteTexto12, XBrushes.Black, New XRect(412.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Consumo (Kcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The general consumption coefficient is the last coefficient row, at 600. The price rows
        ' fill 620 to 660.
        desenho.DrawString(coeficienteDeConsumo, fonteTexto12, XBrushes.Black, New XRect(412.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 620, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 620, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 640, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 640, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 660, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' This is the last row of table 2, at 660. The border at 680 closes the table 20 points
        ' below it.
        desenho.DrawString(precoPublicoUnitarioDeLancamento & " R$/Kg", fonteTexto12, XBrushes.Black, New XRect(412.638, 660, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)

        'Chamando os valores do quinto formulário

        resultadoDoValorCobradoDeCaptacaoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeCaptacaoLabel.Text
        ' The charges are copied as displayed text from the form's result labels.
        resultadoValorCobradoDeConsumoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoValorCobradoDeConsumoLabel.Text
        resultadoDoValorCobradoDeLacamentoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeLacamentoLabel.Text
        resultadoDoValorCobradoTotalLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoTotalLabel.Text

        ' The heading sits at y 700, two points below the top of table 3 at 698.
        desenho.DrawString("Valores Anuais de Cobrança", fonteTitulo, XBrushes.Black, New XRect(227.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto12, XBrushes.Black, New XRect(102.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeCaptacaoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pela Consumo:", fonteTexto12, XBrushes.Black, New XRect(102.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoValorCobradoDeConsumoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto12, XBrushes.Black, New XRect(102.638, 760, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeLacamentoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 760, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança Total:", fonteTitulo, XBrushes.Black, New XRect(102.638, 780, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The bold total at 780 is the last row, and the bottom border at 800 lies 20 points below
        ' it.
        desenho.DrawString(resultadoDoValorCobradoTotalLabel.Text, fonteTitulo, XBrushes.Black, New XRect(402.638, 780, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The footer is drawn at the same fixed y as in every report, independent of where table 3
        ' ends.
        desenho.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonteTexto12, XBrushes.Black, New XRect(0, 813.54, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopCenter)

        ' Saves to the chosen path. This is the only write in the Sub.
        PdfArquivo.Save(saveFilePath)
    End Sub

    ''' <summary>
    ''' Builds the aquaculture and animal-husbandry report. It has nine data rows ending with the
    ''' private-reservoir flag. Its thirteen-row parameter table adds the rural, rural-use and
    ''' infrastructure coefficients and has no consumption coefficient row, yet it still prints the
    ''' consumption unit price.
    ''' </summary>
    Sub relatorioAquiculturaECriacaoAnimalPDF()
        'Definindo o nome do arquivo
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        Dim dialogoSalvar As SaveFileDialog = New SaveFileDialog()
        ' Same naming scheme as the other reports.
        dialogoSalvar.FileName = tipoDoUsuarioComboBox.Text & "_Uso.Interno_Metodologia.Proposta_" & Date.Now.Day & "." & Date.Now.Month & "." & Date.Now.Year & "_" & Date.Now.Hour & "h" & Date.Now.Minute & "min" & Date.Now.Second & "s"
        'Definindo a extensão do arquivo
        dialogoSalvar.Filter = "Arquivo PDF (*.pdf)|*.pdf"
        ' Keeps the current directory, on which the relative image path depends.
        dialogoSalvar.RestoreDirectory = True
        ' Any dialog result other than OK returns without building anything.
        If dialogoSalvar.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return
        End If

        'Salvando o texto em uma variável para poder verificar se o arquivo
        'foi salvo ou não
        Dim saveFilePath As String = dialogoSalvar.FileName

        ' The empty-name guard repeats.
        If saveFilePath = "" Then
            Return
        End If

        'Definindo o documento em pdf
        Dim PdfArquivo As New PdfDocument()

        'Coloca o nome dos autores e outras informações
        PdfArquivo.Info.Title = "Criado por Autor Exemplo"
        ' Metadata identical to the other reports.
        PdfArquivo.Info.Author = "Empresa Exemplo"
        PdfArquivo.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
        PdfArquivo.Info.CreationDate = Date.Now
        PdfArquivo.Info.Subject = "Simulando valores de cobrança pelo uso da água"

        'Cria uma página
        Dim pagina1 As PdfPage = PdfArquivo.AddPage()
        ' The layout ends at y 760 with the footer at 813.54, both tuned to the A4 portrait
        ' height.
        pagina1.Size = PageSize.A4
        pagina1.Orientation = PageOrientation.Portrait

        'Cria o desenho da página
        Dim desenho As XGraphics = XGraphics.FromPdfPage(pagina1)

        'Coloca a foto do cabeça em cima do PDF
        Using imagemCabeca As XImage = XImage.FromFile("Cabeca.jpg")
            ' Same header placement and size as elsewhere.
            desenho.DrawImage(imagemCabeca, 0, 28.35, 595.275, 60)
        End Using

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela1 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The frame of table 1 runs from 138 to 340: a heading row from 138 to 158 and nine data
        ' rows from 160 to 320.
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 138), New Point(498, 138))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 158), New Point(498, 158))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 340), New Point(498, 340))

        'Cria linhas verticais da tabela 1
        Dim linhaVerticalTabela As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals span 138 to 340, matching the borders of table 1.
        desenho.DrawLine(linhaVerticalTabela, New Point(98, 138), New Point(98, 340))
        desenho.DrawLine(linhaVerticalTabela, New Point(498, 138), New Point(498, 340))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 2 starts 18 points below table 1, at 358. Its heading line is at 378 and its
        ' bottom at 640, enclosing thirteen rows from 380 to 620.
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 358), New Point(498, 358))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 378), New Point(498, 378))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 640), New Point(498, 640))

        'Cria linhas verticais da tabela 2
        Dim linhaVerticalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals of table 2 run from 358 to 640.
        desenho.DrawLine(linhaVerticalTabela2, New Point(98, 358), New Point(98, 640))
        desenho.DrawLine(linhaVerticalTabela2, New Point(498, 358), New Point(498, 640))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 3 has the same geometry as in the irrigation and other-use layouts: 658 to 760,
        ' with four result rows from 680 to 740.
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 658), New Point(498, 658))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 678), New Point(498, 678))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 760), New Point(498, 760))

        'Cria linhas verticais da tabela 3
        Dim linhaVerticalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals of table 3 match its top at 658 and bottom at 760.
        desenho.DrawLine(linhaVerticalTabela3, New Point(98, 658), New Point(98, 760))
        desenho.DrawLine(linhaVerticalTabela3, New Point(498, 658), New Point(498, 760))


        'Fontes que vou usar no texto
        Dim fonteTexto12 As New XFont("Calibri", 12)
        Dim fonteTitulo As New XFont("Calibri", 12, XFontStyle.Bold)
        Dim fonteTituloTexto As New XFont("Calibri", 14, XFontStyle.Bold)


        ' Titles are centred near y 106 and 126, as in every report.
        desenho.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTituloTexto, XBrushes.Black, New XRect(0, -315, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)
        desenho.DrawString("(Uso Interno - Metodologia Proposta)", fonteTituloTexto, XBrushes.Black, New XRect(0, -295, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)

        'Chamando os valores do primeiro formulário
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        classeDoCorpoHidricoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.classeDoCorpoHidricoComboBox.SelectedItem
        volumeAnualDeCaptacaoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoOutorgadoTextBox.Text
        volumeAnualDeCaptacaoMedidoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoMedidoTextBox.Text
        volumeAnualDeLancamentoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeLancamentoOutorgadoTextBox.Text
        volumeAnualDeDiluicaoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeDiluicaoTextBox.Text
        volumeAnualIndiponivelTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualIndiponivelTextBox.Text
        volumeAnualDeConsumoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeConsumoTextBox.Text
        ' The reservoir flag is a field converted with ToString, shared in name with the
        ' irrigation report.
        captacaoEmReservatorioPrivadoSimOuNao = _01_02_01_00_MetodologiaPropostaUsoInterno.captacaoEmReservatorioPrivadoSimOuNao.ToString

        ' The heading sits at y 140, two points inside the top border at 138.
        desenho.DrawString("Dados do Empreendimento", fonteTitulo, XBrushes.Black, New XRect(225.638, 140, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Tipo de uso:", fonteTexto12, XBrushes.Black, New XRect(102.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' Values start at x 362.638, as in all reports except irrigation.
        desenho.DrawString(tipoDoUsuarioComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Classe:", fonteTexto12, XBrushes.Black, New XRect(102.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(classeDoCorpoHidricoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Outorgado (Qcap.out):", fonteTexto12, XBrushes.Black, New XRect(102.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Medido (Qcap.med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoMedidoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Lançamento (Qlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeLancamentoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Diluição (Qdil):", fonteTexto12, XBrushes.Black, New XRect(102.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeDiluicaoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume Indisponível (Qindisponível):", fonteTexto12, XBrushes.Black, New XRect(102.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualIndiponivelTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Consumo (Qcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeConsumoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Captação em reservatório privado?", fonteTexto12, XBrushes.Black, New XRect(102.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The reservoir row at 320 is the last data row. The bottom border at 340 sits 20 points
        ' below it.
        desenho.DrawString(captacaoEmReservatorioPrivadoSimOuNao, fonteTexto12, XBrushes.Black, New XRect(362.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)

        'Chamando os valores do segundo formulário
        coeficienteDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeCaptacao.ToString
        coeficienteDeClasseDoCorpoHidrico = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeClasseDoCorpoHidrico.ToString
        coeficienteDeEficienciaDoUsoDaAgua = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeEficienciaDoUsoDaAgua.ToString
        ' The rural, rural-use and infrastructure coefficients appear only in this report,
        ' alongside the shared capture, class and efficiency coefficients.
        coeficienteRural = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteRural.ToString
        coeficienteDeUsoRural = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeUsoRural.ToString
        coeficienteDeInfraestrutura = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeInfraestrutura.ToString
        coeficienteDeOutorga = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeOutorga.ToString
        coeficienteDeMedicao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeMedicao.ToString
        coeficienteDeDisponibilizacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeDisponibilizacao.ToString
        ' No consumption coefficient is read here. The list of coefficients ends with the
        ' discharge coefficient.
        coeficienteDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeLancamento.ToString

        'Chamando os valores do terceiro formulário
        precoPublicoUnitarioDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeCaptacao.ToString
        precoPublicoUnitarioDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeConsumo.ToString
        precoPublicoUnitarioDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeLancamento.ToString

        ' The heading sits at y 360, two points below the top of table 2 at 358.
        desenho.DrawString("Valores dos Parâmetros", fonteTitulo, XBrushes.Black, New XRect(237.638, 360, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Captação (Kcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeCaptacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Classe (Kclasse):", fonteTexto12, XBrushes.Black, New XRect(102.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeClasseDoCorpoHidrico, fonteTexto12, XBrushes.Black, New XRect(412.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Eficiência (Keficiencia):", fonteTexto12, XBrushes.Black, New XRect(102.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeEficienciaDoUsoDaAgua, fonteTexto12, XBrushes.Black, New XRect(412.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente Rural (Krural):", fonteTexto12, XBrushes.Black, New XRect(102.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteRural, fonteTexto12, XBrushes.Black, New XRect(412.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Uso Rural (Kuso_rural):", fonteTexto12, XBrushes.Black, New XRect(102.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeUsoRural, fonteTexto12, XBrushes.Black, New XRect(412.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Infraestrutura (Kinfra):", fonteTexto12, XBrushes.Black, New XRect(102.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeInfraestrutura, fonteTexto12, XBrushes.Black, New XRect(412.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Outorga (Kout):", fonteTexto12, XBrushes.Black, New XRect(102.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeOutorga, fonteTexto12, XBrushes.Black, New XRect(412.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Medição (Kmed):", fonteTexto12, XBrushes.Black, New XRect(102.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeMedicao, fonteTexto12, XBrushes.Black, New XRect(412.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Disponibilização (Kextra_med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeDisponibilizacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The discharge coefficient is the last coefficient row, at 560. The three price rows
        ' follow from 580 to 620.
        desenho.DrawString(coeficienteDeLancamento, fonteTexto12, XBrushes.Black, New XRect(412.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 620, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' This is the last row of table 2, at 620. The border at 640 closes the table.
        desenho.DrawString(precoPublicoUnitarioDeLancamento & " R$/Kg", fonteTexto12, XBrushes.Black, New XRect(412.638, 620, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)

        'Chamando os valores do quinto formulário

        resultadoDoValorCobradoDeCaptacaoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeCaptacaoLabel.Text
        ' The charges come from the form's labels, as displayed.
        resultadoValorCobradoDeConsumoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoValorCobradoDeConsumoLabel.Text
        resultadoDoValorCobradoDeLacamentoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeLacamentoLabel.Text
        resultadoDoValorCobradoTotalLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoTotalLabel.Text

        ' The heading sits at y 660, and the results follow from 680 to 740.
        desenho.DrawString("Valores Anuais de Cobrança", fonteTitulo, XBrushes.Black, New XRect(227.638, 660, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto12, XBrushes.Black, New XRect(102.638, 680, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeCaptacaoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 680, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Consumo:", fonteTexto12, XBrushes.Black, New XRect(102.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoValorCobradoDeConsumoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto12, XBrushes.Black, New XRect(102.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeLacamentoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança Total:", fonteTitulo, XBrushes.Black, New XRect(102.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The bold total value at 740, 20 points above the bottom border at 760.
        desenho.DrawString(resultadoDoValorCobradoTotalLabel.Text, fonteTitulo, XBrushes.Black, New XRect(402.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The footer appears at the same fixed position as in every report.
        desenho.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonteTexto12, XBrushes.Black, New XRect(0, 813.54, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopCenter)

        ' Writes the PDF. This is the Sub's only output.
        PdfArquivo.Save(saveFilePath)
    End Sub

    ''' <summary>
    ''' Builds the report for other uses and mining, the shortest of the five. It has eight data
    ''' rows with only the shared volumes and eleven parameter rows with no sector-specific
    ''' coefficient. Table 1 starts at 158, like the industry layout, and the gaps between tables
    ''' grow to 38 points because fewer rows are needed.
    ''' </summary>
    Sub relatorioOutrosEMineracaoPDF()
        'Definindo o nome do arquivo
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        Dim dialogoSalvar As SaveFileDialog = New SaveFileDialog()
        ' Same naming scheme as the other reports.
        dialogoSalvar.FileName = tipoDoUsuarioComboBox.Text & "_Uso.Interno_Metodologia.Proposta_" & Date.Now.Day & "." & Date.Now.Month & "." & Date.Now.Year & "_" & Date.Now.Hour & "h" & Date.Now.Minute & "min" & Date.Now.Second & "s"
        'Definindo a extensão do arquivo
        dialogoSalvar.Filter = "Arquivo PDF (*.pdf)|*.pdf"
        ' Needed so that the relative name Cabeca.jpg still resolves against the directory in use
        ' before the dialog opened.
        dialogoSalvar.RestoreDirectory = True
        ' Cancelling returns before any drawing.
        If dialogoSalvar.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return
        End If

        'Salvando o texto em uma variável para poder verificar se o arquivo
        'foi salvo ou não
        Dim saveFilePath As String = dialogoSalvar.FileName

        ' An empty path returns without saving.
        If saveFilePath = "" Then
            Return
        End If

        'Definindo o documento em pdf
        Dim PdfArquivo As New PdfDocument()

        'Coloca o nome dos autores e outras informações
        PdfArquivo.Info.Title = "Criado por Autor Exemplo"
        ' Identical metadata to the other reports.
        PdfArquivo.Info.Author = "Empresa Exemplo"
        PdfArquivo.Info.Keywords = "Simulador, Cobrança, Água, Captação, Consumo, Lançamento"
        PdfArquivo.Info.CreationDate = Date.Now
        PdfArquivo.Info.Subject = "Simulando valores de cobrança pelo uso da água"

        'Cria uma página
        Dim pagina1 As PdfPage = PdfArquivo.AddPage()
        ' Coordinates assume A4 portrait, as in every report.
        pagina1.Size = PageSize.A4
        pagina1.Orientation = PageOrientation.Portrait

        'Cria o desenho da página
        Dim desenho As XGraphics = XGraphics.FromPdfPage(pagina1)

        'Coloca a foto do cabeça em cima do PDF
        Using imagemCabeca As XImage = XImage.FromFile("Cabeca.jpg")
            ' Same header strip from 28.35 to 88.35.
            desenho.DrawImage(imagemCabeca, 0, 28.35, 595.275, 60)
        End Using

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela1 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The frame of table 1 runs from 158 to 340: a heading row from 158 to 178 and eight data
        ' rows from 180 to 320.
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 158), New Point(498, 158))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 178), New Point(498, 178))
        desenho.DrawLine(linhaHorizontalTabela1, New Point(98, 340), New Point(498, 340))

        'Cria linhas verticais da tabela 1
        Dim linhaVerticalTabela As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals span 158 to 340.
        desenho.DrawLine(linhaVerticalTabela, New Point(98, 158), New Point(98, 340))
        desenho.DrawLine(linhaVerticalTabela, New Point(498, 158), New Point(498, 340))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 2 starts 38 points below table 1, at 378 against 340. Its heading line is at 398
        ' and its bottom at 620, enclosing eleven rows from 400 to 600.
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 378), New Point(498, 378))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 398), New Point(498, 398))
        desenho.DrawLine(linhaHorizontalTabela2, New Point(98, 620), New Point(498, 620))

        'Cria linhas verticais da tabela 2
        Dim linhaVerticalTabela2 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals of table 2 run from 378 to 620.
        desenho.DrawLine(linhaVerticalTabela2, New Point(98, 378), New Point(98, 620))
        desenho.DrawLine(linhaVerticalTabela2, New Point(498, 378), New Point(498, 620))

        'Cria as linhas horizontais das tabelas, podem ter quantas vários quiser
        Dim linhaHorizontalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' Table 3 keeps the 658–760 position used by the irrigation and aquaculture layouts. This
        ' leaves another 38-point gap after table 2 ends at 620.
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 658), New Point(498, 658))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 678), New Point(498, 678))
        desenho.DrawLine(linhaHorizontalTabela3, New Point(98, 760), New Point(498, 760))

        'Cria linhas verticais da tabela 3
        Dim linhaVerticalTabela3 As New XPen(XColor.FromArgb(0, 0, 0))
        ' The verticals of table 3 match 658 and 760.
        desenho.DrawLine(linhaVerticalTabela3, New Point(98, 658), New Point(98, 760))
        desenho.DrawLine(linhaVerticalTabela3, New Point(498, 658), New Point(498, 760))


        'Fontes que vou usar no texto
        Dim fonteTexto12 As New XFont("Calibri", 12)
        Dim fonteTitulo As New XFont("Calibri", 12, XFontStyle.Bold)
        Dim fonteTituloTexto As New XFont("Calibri", 14, XFontStyle.Bold)


        ' The titles are unchanged, centred near y 106 and 126.
        desenho.DrawString("SIMULAÇÃO DE COBRANÇA PELO USO DA ÁGUA", fonteTituloTexto, XBrushes.Black, New XRect(0, -315, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)
        desenho.DrawString("(Uso Interno - Metodologia Proposta)", fonteTituloTexto, XBrushes.Black, New XRect(0, -295, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.Center)

        'Chamando os valores do primeiro formulário
        tipoDoUsuarioComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.tipoDoUsuarioComboBox.SelectedItem
        classeDoCorpoHidricoComboBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.classeDoCorpoHidricoComboBox.SelectedItem
        volumeAnualDeCaptacaoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoOutorgadoTextBox.Text
        volumeAnualDeCaptacaoMedidoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeCaptacaoMedidoTextBox.Text
        volumeAnualDeLancamentoOutorgadoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeLancamentoOutorgadoTextBox.Text
        volumeAnualDeDiluicaoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeDiluicaoTextBox.Text
        volumeAnualIndiponivelTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualIndiponivelTextBox.Text
        ' Only the use type, the class and the six volume text boxes are read. This report has no
        ' flag, index or extra selection.
        volumeAnualDeConsumoTextBox.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.volumeAnualDeConsumoTextBox.Text

        ' The heading sits at y 160, two points below the top border at 158.
        desenho.DrawString("Dados do Empreendimento", fonteTitulo, XBrushes.Black, New XRect(225.638, 160, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Tipo de uso:", fonteTexto12, XBrushes.Black, New XRect(102.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(tipoDoUsuarioComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 180, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Classe:", fonteTexto12, XBrushes.Black, New XRect(102.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(classeDoCorpoHidricoComboBox.Text, fonteTexto12, XBrushes.Black, New XRect(362.638, 200, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Outorgado (Qcap.out):", fonteTexto12, XBrushes.Black, New XRect(102.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 220, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Captação Medido (Qcap.med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeCaptacaoMedidoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 240, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Lançamento (Qlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeLancamentoOutorgadoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 260, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Diluição (Qdil):", fonteTexto12, XBrushes.Black, New XRect(102.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualDeDiluicaoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 280, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume Indisponível (Qindisponível):", fonteTexto12, XBrushes.Black, New XRect(102.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(volumeAnualIndiponivelTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 300, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Volume de Consumo (Qcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The consumption volume row at 320 is the last data row. The border at 340 closes table
        ' 1.
        desenho.DrawString(volumeAnualDeConsumoTextBox.Text & " m³/ano", fonteTexto12, XBrushes.Black, New XRect(362.638, 320, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do segundo formulário
        coeficienteDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeCaptacao.ToString
        coeficienteDeClasseDoCorpoHidrico = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeClasseDoCorpoHidrico.ToString
        coeficienteDeEficienciaDoUsoDaAgua = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeEficienciaDoUsoDaAgua.ToString
        coeficienteDeOutorga = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeOutorga.ToString
        coeficienteDeMedicao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeMedicao.ToString
        coeficienteDeDisponibilizacao = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeDisponibilizacao.ToString
        coeficienteDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeLancamento.ToString
        ' Only the coefficients shared by every category are read: capture, class, efficiency,
        ' grant, measurement, availability, discharge and the general consumption coefficient.
        coeficienteDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.coeficienteDeConsumo.ToString

        'Chamando os valores do terceiro formulário
        precoPublicoUnitarioDeCaptacao = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeCaptacao.ToString
        precoPublicoUnitarioDeConsumo = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeConsumo.ToString
        precoPublicoUnitarioDeLancamento = _01_02_01_00_MetodologiaPropostaUsoInterno.precoPublicoUnitarioDeLancamento.ToString

        ' The heading sits at y 380, two points below the top of table 2 at 378.
        desenho.DrawString("Valores dos Parâmetros", fonteTitulo, XBrushes.Black, New XRect(237.638, 380, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Captação (Kcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeCaptacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 400, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Classe (Kclasse):", fonteTexto12, XBrushes.Black, New XRect(102.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeClasseDoCorpoHidrico, fonteTexto12, XBrushes.Black, New XRect(412.638, 420, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Eficiência (Keficiencia):", fonteTexto12, XBrushes.Black, New XRect(102.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeEficienciaDoUsoDaAgua, fonteTexto12, XBrushes.Black, New XRect(412.638, 440, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Outorga (Kout):", fonteTexto12, XBrushes.Black, New XRect(102.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeOutorga, fonteTexto12, XBrushes.Black, New XRect(412.638, 460, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Medição (Kmed):", fonteTexto12, XBrushes.Black, New XRect(102.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeMedicao, fonteTexto12, XBrushes.Black, New XRect(412.638, 480, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Disponibilização (Kextra_med):", fonteTexto12, XBrushes.Black, New XRect(102.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeDisponibilizacao, fonteTexto12, XBrushes.Black, New XRect(412.638, 500, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Lançamento (Klanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(coeficienteDeLancamento, fonteTexto12, XBrushes.Black, New XRect(412.638, 520, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Coeficiente de Consumo (Kcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The consumption coefficient is the last coefficient row, at 540. The prices follow at
        ' 560, 580 and 600.
        desenho.DrawString(coeficienteDeConsumo, fonteTexto12, XBrushes.Black, New XRect(412.638, 540, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Captação (PPUcap):", fonteTexto12, XBrushes.Black, New XRect(102.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeCaptacao & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 560, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Consumo (PPUcons):", fonteTexto12, XBrushes.Black, New XRect(102.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(precoPublicoUnitarioDeConsumo & " R$/m³", fonteTexto12, XBrushes.Black, New XRect(412.638, 580, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Preço Público Unitário de Lançamento (PPUlanç):", fonteTexto12, XBrushes.Black, New XRect(102.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' This is the last row of table 2, at 600. The border at 620 closes the table.
        desenho.DrawString(precoPublicoUnitarioDeLancamento & " R$/Kg", fonteTexto12, XBrushes.Black, New XRect(412.638, 600, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)


        'Chamando os valores do quinto formulário

        resultadoDoValorCobradoDeCaptacaoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeCaptacaoLabel.Text
        ' The charge texts are taken from the form's result labels without recalculation.
        resultadoValorCobradoDeConsumoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoValorCobradoDeConsumoLabel.Text
        resultadoDoValorCobradoDeLacamentoLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoDeLacamentoLabel.Text
        resultadoDoValorCobradoTotalLabel.Text = _01_02_01_00_MetodologiaPropostaUsoInterno.resultadoDoValorCobradoTotalLabel.Text

        ' The heading sits at y 660, and the result rows follow from 680 to 740.
        desenho.DrawString("Valores Anuais de Cobrança", fonteTitulo, XBrushes.Black, New XRect(227.638, 660, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pela Captação:", fonteTexto12, XBrushes.Black, New XRect(102.638, 680, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeCaptacaoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 680, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Consumo:", fonteTexto12, XBrushes.Black, New XRect(102.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoValorCobradoDeConsumoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 700, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança pelo Lançamento:", fonteTexto12, XBrushes.Black, New XRect(102.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString(resultadoDoValorCobradoDeLacamentoLabel.Text, fonteTexto12, XBrushes.Black, New XRect(402.638, 720, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        desenho.DrawString("Valor Anual de Cobrança Total:", fonteTitulo, XBrushes.Black, New XRect(102.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The bold total value sits at 740, closed by the border at 760.
        desenho.DrawString(resultadoDoValorCobradoTotalLabel.Text, fonteTitulo, XBrushes.Black, New XRect(402.638, 740, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopLeft)
        ' The footer is centred at y 813.54 with the current date and time, as in the other
        ' reports.
        desenho.DrawString("Simulador de Cobrança pelo Uso da Água - SiCUA, simulação realizada em: " & Date.Now.ToShortDateString & " às " & Date.Now.Hour & "h" & Date.Now.Minute & "min.", fonteTexto12, XBrushes.Black, New XRect(0, 813.54, pagina1.Width.Point, pagina1.Height.Point), XStringFormats.TopCenter)

        ' Saves to the chosen path. It is the only point in the Sub that writes to disk.
        PdfArquivo.Save(saveFilePath)
    End Sub
#End Region

End Class
