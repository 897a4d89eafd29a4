Imports MigraDocCore.DocumentObjectModel
Imports MigraDocCore.DocumentObjectModel.IO
Imports MigraDocCore.Rendering
Imports MigraDocCore.DocumentObjectModel.Tables
Imports System.IO

''' <summary>
''' Builds MigraDoc documents: the order PDF through GeraPDFPedido, plus demonstration layouts.
''' C_Pedido carries the order code from GeraPDFPedido to DefinirParagrafos, so an instance builds
''' one order at a time.
''' </summary>
Public Class GeraDocumentos

#Region "Declarações"
    'Codigo do Pedido
    Dim C_Pedido As String = 0

#End Region


#Region "Pedidos"
    ''' <summary>
    ''' Função que cria um pdf com os dados de um pedido
    ''' </summary>
    ''' <param name="Cod_pedido">Código do pedido que se deseja gerar o PDF</param>
    ''' <returns>Retorna TRUE se o arquivo foi criado com sucesso e False se houve problemas na criação</returns>
    ''' <remarks>Como padrão ele exibirá o PDF assim que terminar a criação com o Reader Default</remarks>
    Public Function GeraPDFPedido(Cod_pedido As Integer)
        ' For an Integer, Nothing is 0, so this rejects only code 0. In that case no file is
        ' written and False is returned.
        If Not Cod_pedido = Nothing Then
            C_Pedido = funcoes.CompletaZeros(Cod_pedido, 9)
            ' CurrentDirectory is the process's working directory, not necessarily the folder of
            ' the executable. The Pedidos folder moves if the working directory changes.
            Dim PDF_path As String = My.Computer.FileSystem.CurrentDirectory & "\Pedidos\"
            If My.Computer.FileSystem.DirectoryExists(PDF_path) Then
                PDF_path = PDF_path & C_Pedido & ".pdf"
            Else
                My.Computer.FileSystem.CreateDirectory(PDF_path)
                PDF_path = PDF_path & C_Pedido & ".pdf"
            End If
            ' DefinirParagrafos, called inside CriarDocumento, reads the order through C_Pedido,
            ' so C_Pedido must be set above before this call. The title uses the unpadded code.
            Dim document As Document = CriarDocumento("Pedido Nº " & Cod_pedido, "Listagem de Itens", "Pedido Eletrônico")
            'Cria o arquivo ddl do documento
            DdlWriter.WriteToFile(document, "Migradoc.mddd1")
            ' The True argument makes the renderer write text as Unicode, which covers the
            ' accented labels.
            Dim monitor As New PdfDocumentRenderer(True)
            monitor.Document = document
            ' Layout happens here. The page number and page count fields in the footer get their
            ' values only during this render.
            monitor.RenderDocument()
            Try
                ' A missing file raises an exception that is ignored. If the old PDF is locked,
                ' the delete also fails silently and the error comes from Save below instead.
                My.Computer.FileSystem.DeleteFile(PDF_path)
            Catch ex As Exception

            End Try
            'Salva o documento
            monitor.PdfDocument.Save(PDF_path)
            'Inicia o Visualizador
            ' Mono 6.8 does not pass a document to xdg-open (Process.Start(file) fails with "Access
            ' denied"), so the file is handed to xdg-open, by its full path.
            Process.Start("xdg-open", """" & Path.GetFullPath(PDF_path) & """")
            ' The function has no declared return type, so the Boolean comes back as Object. True
            ' is returned even when the order was not found and the PDF holds only its title.
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region "Métodos Construtores"
    ''' <summary>
    ''' Função para criar um documento que será uma base para os relatórios
    ''' </summary>
    ''' <param name="Titulo">Titulo do relatório</param>
    ''' <param name="Assunto">Assunto do relatório</param>
    ''' <param name="Autor">Nome do Autor do Relatório</param>
    Public Function CriarDocumento(ByVal Titulo As String, ByVal Assunto As String, ByVal Autor As String)
        'Cria um documento
        Dim documento As New Document
        'Lance as informações do documento
        documento.Info.Title = Titulo
        documento.Info.Subject = Assunto
        documento.Info.Author = Autor
        ' The default page setup is set before any section is added, so the sections created
        ' afterwards are landscape. The calls below also depend on their order: styles first, then
        ' DefinirSessõesdeConteudo. That section is the LastSection that DefinirParagrafos writes
        ' into.
        documento.DefaultPageSetup.Orientation = MigraDocCore.DocumentObjectModel.Orientation.Landscape

        'Defina os estilos que serão usados no documento
        DefinirEstilos(documento)

        'Defina as seções com cabeçalho e rodapé
        DefinirSessõesdeConteudo(documento)

        'Defina o paragrafo
        DefinirParagrafos(documento)
        'Devolva o documento
        Return documento
    End Function

    ''' <summary>
    ''' Função para definir Estilos(Fontes)
    ''' </summary>
    ''' <param name="Documento">Define o documento que será usado</param>
    Public Sub DefinirEstilos(ByRef Documento As Document)
        'Pegue Styles no Documento
        Dim estilo As Style = Documento.Styles.Item("Normal")
        'Por padrão a fonte será Time New Roman
        estilo.Font.Name = "Times New Roman"

        'Pegue estilo da classe Header1
        estilo = Documento.Styles("Heading1")
        'Titulos do documento, serão a fonte tahoma
        estilo.Font.Name = "Tahoma"
        'O tamanho deles será 14
        estilo.Font.Size = 14
        'Todas as fontes serão em negrto
        estilo.Font.Bold = True
        'As fontes serão na cor azul escuro
        estilo.Font.Color = Colors.DarkBlue
        'Eles começarão com uma quebra de pagina
        estilo.ParagraphFormat.PageBreakBefore = True
        'Daremos um espaço apos eles
        estilo.ParagraphFormat.SpaceAfter = 6

        'Pegue estilo da classe Header2
        estilo = Documento.Styles("Heading2")
        'TOdos os titulos deste estilo terão tamanho 12
        estilo.Font.Size = 12
        'Todas as fontes serão em negrto
        estilo.Font.Bold = True
        'Eles não começam mais com uma quebra de página
        estilo.ParagraphFormat.PageBreakBefore = False
        'Daremos um espaço antes e depois deles
        estilo.ParagraphFormat.SpaceBefore = 6
        ' Heading2 is based on Heading1 in MigraDoc. It inherits the font, colour and page break
        ' set above unless overridden, so the page break is switched off explicitly.
        estilo.ParagraphFormat.SpaceAfter = 6

        'Pegue estilo da classe Header3
        estilo = Documento.Styles("Heading3")
        'Daremos um tamanho de fonte 10 para elas
        estilo.Font.Size = 10
        'em negrito
        estilo.Font.Bold = True
        'e a deixaremos Italico
        estilo.Font.Italic = True
        'daremos uma quebra para cima e uma para baixo
        estilo.ParagraphFormat.SpaceBefore = 6
        ' Heading3 is based on Heading2, so it has no page break and keeps the heading font and
        ' colour. The "Itens" title in InsereItens uses this style.
        estilo.ParagraphFormat.SpaceAfter = 3

        'Pegue estilo Header da Classe Header
        estilo = Documento.Styles("Header")
        'seu texto estará voltado p/ direita
        estilo.ParagraphFormat.AddTabStop("16cm", MigraDocCore.DocumentObjectModel.TabAlignment.Right)

        'Pegue o estilo para  Footer
        estilo = Documento.Styles("Footer")
        'eles serão centralizados
        estilo.ParagraphFormat.AddTabStop("8cm", MigraDocCore.DocumentObjectModel.TabAlignment.Center)

        'Crie um estilo de contenção de Texto
        estilo = Documento.Styles.AddStyle("TextBox", "Normal")
        'Ele será justificado
        estilo.ParagraphFormat.Alignment = ParagraphAlignment.Justify
        'com uma borda grossa
        estilo.ParagraphFormat.Borders.Width = 2.5
        'Vai criar uma distancia minima de 3 pontos entre a bordae o textoao redor
        estilo.ParagraphFormat.Borders.Distance = "3pt"
        'Ele terá uma cor de sombreamento azul claro
        estilo.ParagraphFormat.Shading.Color = Colors.SkyBlue

        'Crie o estilo TOC Baseado em Normal
        estilo = Documento.Styles.AddStyle("TOC", "Normal")
        'Ele terá potos de liderança da esquerda para direita
        estilo.ParagraphFormat.AddTabStop("16cm", MigraDocCore.DocumentObjectModel.TabAlignment.Right, TabLeader.Dots)
        'Ele terá cor azul
        estilo.ParagraphFormat.Font.Color = Colors.Blue

    End Sub

    ''' <summary>
    ''' Define a Capa do documento
    ''' </summary>
    ''' <param name="Documento">Define o documento onde será criada a capa</param>
    ''' <param name="TitulodaCapaa">Texto do texto que ficará na Capa</param>
    Public Sub DefinirCapa(ByRef Documento As Document, ByVal TitulodaCapaa As String, ByVal ExibirData As Boolean)
        'Adicione uma sessão no documento
        Dim section As Section = Documento.AddSection()
        'Adicione um paragrafo onde estará a imagem da capa
        Dim para As Paragraph = section.AddParagraph
        'Defina o tamanho deste parágrafo
        para.Format.SpaceAfter = "3cm"
        'alinhe o parágrafo à direita
        para.Format.Alignment = ParagraphAlignment.Right
        'Adicione a imagem
        Dim figure As Shapes.Image = section.AddImage("Logo.png")
        'Defina o tamanho dela
        figure.Width = "10cm"
        'Defina a proporção
        figure.ScaleWidth = 0.5
        ' The image is added to the section after the empty right-aligned paragraph, so that
        ' paragraph only adds its 3 cm of space after. Locking the aspect ratio makes the height
        ' follow the scaled width.
        figure.LockAspectRatio = True
        'Adicione um texto abaixo da imagem
        para = section.AddParagraph(TitulodaCapaa)
        'Defina o tamanho dele
        para.Format.Font.Size = 16
        'e a cor da fonte dele
        para.Format.Font.Color = Colors.DarkRed
        ' Defina o espaço para antes e depois dele
        para.Format.SpaceBefore = "8cm"
        para.Format.SpaceAfter = "3cm"

        'Adicione um novo paragrafo que poderá informar a data de criação do documento
        If ExibirData = True Then
            para = section.AddParagraph("Data de criação: ")
            ' The date field is filled in when the document is rendered. It shows the render date,
            ' not the date this method ran.
            para.AddDateField()
        End If
    End Sub

    ''' <summary>
    ''' Define um indice para o documento
    ''' </summary>
    ''' <param name="Documento">Define o documento onde o indice será declarado</param>
    Public Sub DefinirIndice(ByRef Documento As Document)
        'Pegue a última seção onde a capa foi incluida
        Dim section As Section = Documento.LastSection
        'Crie uma nova página
        section.AddPageBreak()

        'Crie um parágrafo onde estará o indice
        Dim para As Paragraph = section.AddParagraph("Indice")
        para.Format.Font.Size = 14                      'Defina o tamanho da fonte
        para.Format.Font.Bold = True                    'Defina ela como Negrito
        para.Format.SpaceAfter = 24                     'Adicione um espaço depois dela
        ' Level 1 puts this paragraph in the PDF outline even though it uses no heading style.
        para.Format.OutlineLevel = OutlineLevel.Level1  'E defina ela como um nível 1

        'Agora adicione as áreas de paragrafo
        '*****************************************************************************
        para = section.AddParagraph()
        para.Style = "TOC"                                  'Defina o estilo dela como TOC
        'Crie um hyperlink que aponta para o bookmark com titulo Paragraphs
        Dim hyperlink As Hyperlink = para.AddHyperlink("Paragrafos")
        ' The tab jumps to the 16 cm right-aligned stop of the TOC style and fills the gap with
        ' dots before the page number.
        hyperlink.AddText("Paragrafos" & ControlChars.Tab)
        ' The link and the page reference resolve only to a bookmark with exactly this name.
        ' DefinirTabelas sets "Tabelas".
        hyperlink.AddPageRefField("Paragrafos")

        para = section.AddParagraph()                      'defina ele como paragrafo novamente
        para.Style = "TOC"                                 'Defina o estilo dela como TOC
        'Crie um hyperlink que aponta para o bookmark com titulo tabelas
        hyperlink = para.AddHyperlink("Tabelas")
        hyperlink.AddText("Tabelas" & ControlChars.Tab)
        hyperlink.AddPageRefField("Tabelas")

        para = section.AddParagraph()                      'defina ele como paragrafo novamente
        para.Style = "TOC"                                 'Defina o estilo dela como TOC
        'Crie um hyperlink que aponta para o bookmark com titulo Graficos
        hyperlink = para.AddHyperlink("Graficos")
        hyperlink.AddText("Graficos" & ControlChars.Tab)
        hyperlink.AddPageRefField("Graficos")
    End Sub

    ''' <summary>
    ''' Define as secões do documento ( Cabeçalho / Rodapé )
    ''' </summary>
    ''' <param name="Documento">Documento que será definido as sessões de conteudo</param>
    Public Sub DefinirSessõesdeConteudo(ByRef Documento As Document)
        'Crie uma sessão onde será definido o cabeçalho e o rodapé do documento
        Dim section As Section = Documento.AddSection()
        'Permita páginas Pares e Impares com relatorios diferentes
        section.PageSetup.OddAndEvenPagesHeaderFooter = True
        'Agora comece o numero das páginas colocadas no rodapé a partir de 1
        section.PageSetup.StartingNumber = 1

        'Crie um novo objeto paragrafo onde será adicionada os dados do nosso rodapé
        Dim para As New Paragraph()
        'Alinhe o centro da página
        para.Format.Alignment = ParagraphAlignment.Center
        'A seguir, escreva no rodapé Pagina numero da página Atual
        para.AddText("Pagina ")
        'Adicione a página com 1,
        para.AddPageField()
        'Escreva " de "
        para.AddText(" de ")
        'E o numero de paginas totais do documento
        para.AddNumPagesField()

        'Adicione o parágrafo de rodapé criado ao rodapé principal da seção
        section.Footers.Primary.Add(para)

        'Um elemento não pode ter dois pais, por isso um clone do parágrafo
        'é adicionado ao rodapé das páginas pares.
        section.Footers.EvenPage.Add(para.Clone())
    End Sub

    ''' <summary>
    ''' Cria os paragrafos do pedido no documento
    ''' </summary>
    ''' <param name="Documento">Documento Pai que ira conter os paragrafos</param>
    Public Sub DefinirParagrafos(ByRef Documento As Document)
        ' LastSection is the section added by DefinirSessõesdeConteudo. On a document without
        ' sections it would be Nothing. Heading1 starts a new page, as set in DefinirEstilos.
        Dim para As Paragraph = Documento.LastSection.AddParagraph("Espelho do Pedido", "Heading1")
        'Adicione um Bookmark a eles
        para.AddBookmark("Pedido")
        'Adicione os paragrafos de texto
        Dim infp As New inf_dm_pedido
        ' PegarPedido fills infp with the order's codes. CriaCabeçalhoPedido reads the client code
        ' from it, so the same instance must be passed to both.
        Dim p_dataset As DataSet = PegarPedido(C_Pedido, infp)
        ' With no matching order only the title is written, and the caller still saves the PDF.
        If p_dataset.Tables("Pedidos").Rows.Count > 0 Then
            'Cria o cabeçalho do Pedido
            CriaCabeçalhoPedido(Documento, p_dataset.Tables("Pedidos"), infp)
            ' The whole DataSet is passed because InsereItens reads the totals from the Pedidos
            ' table as well as the item rows.
            InsereItens(Documento, p_dataset)
        End If
    End Sub

    ''' <summary>
    ''' Reads only row 0 of Pedido, and DefinirParagrafos calls it only when that row exists. The
    ''' '01 and '02 marks pair each bold label with its value.
    ''' </summary>
    Public Sub CriaCabeçalhoPedido(ByRef Documento As Document, ByVal Pedido As DataTable, ByVal infp As inf_dm_pedido)
        'Objeto onde será adicionado os dados referentes aos pedido
        Dim oPara As Paragraph = Documento.LastSection.AddParagraph()
        'Código do Pedido
        oPara.AddFormattedText("Codigo do Pedido: ", TextFormat.Bold) '01
        oPara.AddText(Pedido.Rows(0).Item("cod_pedido") & " - ") '02
        'Codigo Interno do Pedido
        oPara.AddFormattedText("Codigo Interno do Pedido: ", TextFormat.Bold) '01
        oPara.AddText(Pedido.Rows(0).Item("cod_pedidope")) '02

        Try
            ' The client name is read through the remote connection. The order rows in PegarPedido
            ' come from ConexãoBD_Cliente.
            Dim r_Cliente As String = AtualizacaoWS.Command("select razao from valbera_cliente where cod_cliente = " & infp.CLienteSelecionado, principal.ConexãoBD_Remoto.RetConexão).ExecuteScalar
            ' ExecuteScalar gives Nothing when no client row matches, and the client line is
            ' skipped. A null razao fails the String conversion and goes to the Catch. Either way
            ' the rest of the header is still written.
            If Not IsNothing(r_Cliente) Then
                'Codigo do Cliente
                oPara = Documento.LastSection.AddParagraph()
                oPara.AddFormattedText("Codigo do Cliente: ", TextFormat.Bold) '01
                oPara.AddText(Pedido.Rows(0).Item("cod_cliente") & " - ")  '02
                'Cliente
                oPara.AddFormattedText("Cliente: ", TextFormat.Bold) '01
                oPara.AddText(r_Cliente) '02
            End If
        Catch ex As Exception
            ' Failures here are only logged, and the PDF is produced without the client line.
            funcoes.LogErro("Erro ao criar arquivo para imprimir pedido. Erro: " & ex.Message)
        End Try


        'Data de Abertura do Pedido
        If Not IsDBNull(Pedido.Rows(0).Item("data_abertura")) Then
            ' The closing and transmission dates are added to the opening-date paragraph, so
            ' neither is printed when data_abertura is null.
            oPara = Documento.LastSection.AddParagraph()
            oPara.AddFormattedText("Data de Abertura: ", TextFormat.Bold) '01
            ' The date uses the default string conversion, so its format follows the current
            ' culture.
            oPara.AddText(Pedido.Rows(0).Item("data_abertura")) '02
            If Not IsDBNull(Pedido.Rows(0).Item("data_fechamento")) Then
                oPara.AddFormattedText(" Data de Finalização: ", TextFormat.Bold) '01
                oPara.AddText(Pedido.Rows(0).Item("data_fechamento")) '02
            End If
            If Not IsDBNull(Pedido.Rows(0).Item("data_transmissao")) Then
                oPara.AddFormattedText(" Data de transmissão: ", TextFormat.Bold) '01
                oPara.AddText(Pedido.Rows(0).Item("data_transmissao")) '02
            End If
        End If


    End Sub

    ''' <summary>
    ''' Needs a DataSet with "Itens" and "Pedidos" tables, and Pedidos needs at least one row for
    ''' the totals. With no item rows nothing is added, not even the "Itens" title.
    ''' </summary>
    Public Sub InsereItens(ByRef Documento As Document, ByVal Itens As DataSet)
        'Verifica se existem itens
        If Itens.Tables("Itens").Rows.Count > 0 Then
            'Adiciona um titulo a tabela
            Dim para As Paragraph = Documento.LastSection.AddParagraph("Itens", "Heading3")
            'Crie uma tabela
            Dim table As New Table()
            'Defina as bordas da tablea
            table.Borders.Width = 0.75

            'Agora crie e defina a larguda das colunas  
            Dim column As Column 'COLUNA 01'

            ' The eight widths add up to 25.3 cm (1.3 + 12 + 2.1 + 2 + 2 + 2.1 + 1 + 2.8). The
            ' header row and each item row fill cells 0 to 7 in this order.
            column = table.AddColumn(Unit.FromCentimeter(1.3)) 'Defina a largura da Coluna 1
            column.Format.Alignment = ParagraphAlignment.Left  'Alinhe à esquerda

            column = table.AddColumn(Unit.FromCentimeter(12)) 'Defina a largura da Coluna 2 
            column.Format.Alignment = ParagraphAlignment.Left  'Alinhe à esquerda

            column = table.AddColumn(Unit.FromCentimeter(2.1)) 'Defina a largura da Coluna 3 
            column.Format.Alignment = ParagraphAlignment.Right  'Alinhe à direita

            column = table.AddColumn(Unit.FromCentimeter(2)) 'Defina a largura da Coluna 4 
            column.Format.Alignment = ParagraphAlignment.Right  'Alinhe à direita

            column = table.AddColumn(Unit.FromCentimeter(2)) 'Defina a largura da Coluna 5
            column.Format.Alignment = ParagraphAlignment.Right  'Alinhe à direita

            column = table.AddColumn(Unit.FromCentimeter(2.1)) 'Defina a largura da Coluna 6
            column.Format.Alignment = ParagraphAlignment.Right 'Alinhe à direita

            column = table.AddColumn(Unit.FromCentimeter(1)) 'Defina a largura da Coluna 7
            column.Format.Alignment = ParagraphAlignment.Right 'Alinhe à direita

            column = table.AddColumn(Unit.FromCentimeter(2.8)) 'Defina a largura da Coluna 8
            column.Format.Alignment = ParagraphAlignment.Right 'Alinhe à direita

            'Defina agora as linhas da tabela
            Dim arow As New Row()
            ' These instances are replaced at once by AddRow and Cells. The table ends up with one
            ' header row, one row per item and one totals row.
            Dim cell As New Cell()

            arow = table.AddRow()
            arow.Shading.Color = Colors.PaleGoldenrod
            arow.Format.Font.Bold = True
            cell = arow.Cells(0)
            cell.AddParagraph("Codigo")

            cell = arow.Cells(1)
            cell.AddParagraph("Descrição")

            cell = arow.Cells(2)
            cell.AddParagraph("Valor")

            cell = arow.Cells(3)
            cell.AddParagraph("Desconto")

            cell = arow.Cells(4)
            cell.AddParagraph("ST")

            cell = arow.Cells(5)
            cell.AddParagraph("Total")

            cell = arow.Cells(6)
            cell.AddParagraph("QTD")

            cell = arow.Cells(7)
            cell.AddParagraph("Valor a Faturar")

            'Agora a cada loop de checagem dos dados vai preenchendo
            'a tabela de Produtos
            '********************************************************************************
            Dim para_tabela As Paragraph
            ' Item i lands in table row i + 1, after the header.
            For i As Integer = 0 To (Itens.Tables("Itens").Rows.Count) - 1
                'Adiciona uma linha nova
                arow = table.AddRow()

                cell = arow.Cells(0)
                cell.AddParagraph(Itens.Tables("Itens").Rows.Item(i)("cod_produto"))

                cell = arow.Cells(1)
                cell.AddParagraph(Itens.Tables("Itens").Rows.Item(i)("descricao"))

                cell = arow.Cells(2)
                ' FormatCurrency uses the current culture's currency symbol and separators, with
                ' two decimals.
                cell.AddParagraph(FormatCurrency(Itens.Tables("Itens").Rows.Item(i)("valor"), 2))

                cell = arow.Cells(3)
                cell.AddParagraph(FormatCurrency(Itens.Tables("Itens").Rows.Item(i)("desconto"), 2))

                cell = arow.Cells(4)
                cell.AddParagraph(FormatCurrency(Itens.Tables("Itens").Rows.Item(i)("st"), 2))

                cell = arow.Cells(5)
                ' This is the net value per unit, totalliquido divided by qtd_solicitada: for
                ' example 150.00 / 3 = 50.00. The header of this column reads "Total".
                cell.AddParagraph(FormatCurrency((Itens.Tables("Itens").Rows.Item(i)("totalliquido") / Itens.Tables("Itens").Rows.Item(i)("qtd_solicitada")), 2))

                cell = arow.Cells(6)
                cell.AddParagraph(Itens.Tables("Itens").Rows.Item(i)("qtd_solicitada"))

                cell = arow.Cells(7)
                cell.AddParagraph(FormatCurrency(Itens.Tables("Itens").Rows.Item(i)("totalliquido"), 2))

            Next


            'Agora crie a ultima linha que será usada em totalizações
            '********************************************************************************
            arow = table.AddRow()
            ' Cell 0 is merged with cell 1 below, so "Totais" spans the code and description
            ' columns.
            arow.Cells(0).Format.Alignment = ParagraphAlignment.Right
            arow.Cells(0).Format.Font.Bold = True
            'Adiciona a celula o dados da totalização
            arow.Cells(0).AddParagraph("Totais")
            'combina esta celula com a seguinte
            arow.Cells(0).MergeRight = 1

            'Adiciona os totais relativos aos itens
            arow.Cells(2).AddParagraph(FormatCurrency(Itens.Tables("Pedidos").Rows(0).Item("totalbruto").ToString, 2))
            ' The totals row is read from the order row in the Pedidos table, not summed from the
            ' item rows. It matches the lines above only as far as the stored totals do.
            arow.Cells(3).AddParagraph(FormatCurrency(Itens.Tables("Pedidos").Rows(0).Item("totaldesconto").ToString, 2))
            arow.Cells(4).AddParagraph(FormatCurrency(Itens.Tables("Pedidos").Rows(0).Item("totalst").ToString, 2))
            ' In this row column 5 shows the order's totalliquido, the same figure as column 7.
            ' The item rows show a per-unit value in that column.
            arow.Cells(5).AddParagraph(FormatCurrency(Itens.Tables("Pedidos").Rows(0).Item("totalliquido").ToString, 2))
            'Quantidade de Itens
            arow.Cells(6).AddParagraph(Itens.Tables("Pedidos").Rows(0).Item("qtditens").ToString)
            'Total Geral
            arow.Cells(7).AddParagraph(FormatCurrency(Itens.Tables("Pedidos").Rows(0).Item("totalliquido").ToString, 2))

            'Faça a grid aparecer ao redor de todas as células colocadas na tabela
            table.SetEdge(0, 0, 8, (Itens.Tables("Itens").Rows.Count) + 1, Edge.Box, MigraDocCore.DocumentObjectModel.BorderStyle.Single, 1, Colors.Black)
            'Adicione a tabela ao documento
            Documento.LastSection.Add(table)
            'paragrafo final
            Dim par_res As Paragraph = Documento.LastSection.AddParagraph
            'no final escreva uma observação
            par_res.AddFormattedText("Obs.: ", TextFormat.Bold)
            par_res.AddText("Os totais são a soma de cada coluna multiplicados pelas quantidades.")
            par_res.Format.Alignment = ParagraphAlignment.Right
        End If

    End Sub

    ''' <summary>
    ''' Like the other Demonstração methods, this appends to LastSection, so the document must
    ''' already have a section.
    ''' </summary>
    Public Sub DemonstraçãoAlinhamento(ByRef Documento As Document)
        '*****************************************************************************************************
        'Cabeçalho sobre Alinhamento
        Documento.LastSection.AddParagraph("Alinhamento", "Heading2")
        'Texto alinhado à esquerda
        Documento.LastSection.AddParagraph("Alinhamento à esquerda", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        Dim para As Paragraph = Documento.LastSection.AddParagraph()
        'Pega o alinhamento
        para.Format.Alignment = ParagraphAlignment.Left
        'Adiciona o texto
        para.AddText("A Motorola Mobility, uma companhia pertencente ao Google, anuncia em Nova Iorque a nova leva de produtos com a marca Razr. Até o momento, a fabricante americana revelou três diferentes smartphones. Todos rodam Android com uma série de recursos que a Motorola juram ser mais do que suficientes para adquirir um Razr. Abaixo você encontra detalhes do Razr HD, Razr Maxx HD e Razr M.")
        '****************************************************************************************************
        '****************************************************************************************************
        'Texto alinhado à direita
        Documento.LastSection.AddParagraph("Alinhamento à direita", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        para = Documento.LastSection.AddParagraph()
        'Pega o alinhamento
        para.Format.Alignment = ParagraphAlignment.Right
        'Adiciona o texto
        para.AddText("Antes, porém, um alerta: os anúncios foram feitos em parceria com a operadora Verizon Wireless. Os aparelhos contam com suporte ao 4G LTE nos Estados Unidos. Não temos como saber como vai ser a venda deles nos Estados Unidos – geralmente requer adaptações, visto que o 4G americano difere do nosso em termos de frequências empregadas.")
        '*****************************************************************************************************
        '*****************************************************************************************************
        'Texto Centralizado
        Documento.LastSection.AddParagraph("Alinhamento centralizado", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        para = Documento.LastSection.AddParagraph()
        'Pega o alinhamento
        para.Format.Alignment = ParagraphAlignment.Center
        'Adiciona o texto
        para.AddText("O Razr HD conta com visor de 4,7 polegadas em Super AMOLED HD. Não é por acaso que recebeu o HD no nome. " & vbCrLf & "Adicione ""Maxx"" ao Razr HD e você tem um Razr Maxx HD. A Motorola promete até 27 horas de streaming de áudio (oi, Rdio!) e até 10 horas de streaming de vídeo (olá, Netflix!) quando conectado ao 4G LTE. São até 21 horas de conversação.")
        '******************************************************************************************************
        '*****************************************************************************************************
        'Cabeçalho Justificado
        Documento.LastSection.AddParagraph("Alinhamento justificado", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        para = Documento.LastSection.AddParagraph()
        'Pega o alinhamento
        para.Format.Alignment = ParagraphAlignment.Justify
        'Adiciona o texto
        para.AddText("Por fim, um smartphone com visor grandioso num corpo menor. O Razr M tem visor de 4,3 polegadas (com tecnologia Gorilla Glass) e praticamente nenhuma borda (ou moldura, como preferir). Ainda sabemos pouco das especificações, mas a fabricante promete câmera de 8 megapixels, sensor de NFC, bateria de 2.000 mAh.")

    End Sub

    Public Sub DemonstraçãoRecuo(ByRef Documento As Document)
        '********************************************************************************************************
        ' Demonstra o recuo de texto.
        'Cabeçalho de Recuo
        Documento.LastSection.AddParagraph("Recuo", "Heading2")
        'Recuo à esquerda
        Documento.LastSection.AddParagraph("Recuo à esquerda", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        Dim para As Paragraph = Documento.LastSection.AddParagraph()
        'Define o recuo
        para.Format.LeftIndent = "2cm"
        'Adiciona o texto
        para.AddText("A Motorola Mobility, uma companhia pertencente ao Google, anuncia em Nova Iorque a nova leva de produtos com a marca Razr. Até o momento, a fabricante americana revelou três diferentes smartphones. Todos rodam Android com uma série de recursos que a Motorola juram ser mais do que suficientes para adquirir um Razr. Abaixo você encontra detalhes do Razr HD, Razr Maxx HD e Razr M.")
        '*******************************************************************************************************

        '*******************************************************************************************************
        'Recuo à direita
        Documento.LastSection.AddParagraph("Recuo à direita", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        para = Documento.LastSection.AddParagraph()
        'Define o recuo
        para.Format.RightIndent = "1in"
        'Adiciona o texto
        para.AddText("Antes, porém, um alerta: os anúncios foram feitos em parceria com a operadora Verizon Wireless. Os aparelhos contam com suporte ao 4G LTE nos Estados Unidos. Não temos como saber como vai ser a venda deles nos Estados Unidos – geralmente requer adaptações, visto que o 4G americano difere do nosso em termos de frequências empregadas.")
        '*****************************************************************************************************
        '*****************************************************************************************************
        'Recuo da primeira linha
        Documento.LastSection.AddParagraph("Recuo da primeira linha", "Heading3")
        para = Documento.LastSection.AddParagraph()
        'Define o recuo
        para.Format.FirstLineIndent = "12mm"
        'Adiciona o texto
        para.AddText("O Razr HD conta com visor de 4,7 polegadas em Super AMOLED HD. Não é por acaso que recebeu o HD no nome. " & vbCrLf & "Adicione ""Maxx"" ao Razr HD e você tem um Razr Maxx HD. A Motorola promete até 27 horas de streaming de áudio (oi, Rdio!) e até 10 horas de streaming de vídeo (olá, Netflix!) quando conectado ao 4G LTE. São até 21 horas de conversação.")
        '*****************************************************************************************************
        '*****************************************************************************************************
        'Recuo negativo de primeira linha
        Documento.LastSection.AddParagraph("Recuo negativo de primeira linha", "Heading3")
        'Cria-se um objeto paragrafo a ser adicionado na última seção do documento
        para = Documento.LastSection.AddParagraph()
        'Define o recuo
        para.Format.LeftIndent = "1.5cm"
        ' A negative first-line indent equal to the left indent gives a hanging indent. The first
        ' line starts at 1.5 - 1.5 = 0 cm and the following lines at 1.5 cm.
        para.Format.FirstLineIndent = "-1.5cm"
        'Adiciona o texto
        para.AddText("Por fim, um smartphone com visor grandioso num corpo menor. O Razr M tem visor de 4,3 polegadas (com tecnologia Gorilla Glass) e praticamente nenhuma borda (ou moldura, como preferir). Ainda sabemos pouco das especificações, mas a fabricante promete câmera de 8 megapixels, sensor de NFC, bateria de 2.000 mAh.")
    End Sub

    Public Sub DemonstraçãoTextoFormatado(ByRef Documento As Document)
        Documento.LastSection.AddParagraph("Texto formatado", "Heading2")

        Dim para As Paragraph = Documento.LastSection.AddParagraph()
        para.AddText("O texto pode ser formatado como ")
        para.AddFormattedText("Negrito", TextFormat.Bold)
        para.AddText(", ")
        para.AddFormattedText("italico", TextFormat.Italic)
        para.AddText(", ")
        para.AddFormattedText("sublinhado", TextFormat.Underline)
        para.AddText(", ou ")
        ' Or combines the TextFormat flags, so one run is bold, italic and underlined.
        para.AddFormattedText("Negrito, Italico e Sublinhado", TextFormat.Bold Or TextFormat.Italic Or TextFormat.Underline)
        para.AddText(".")
        para.AddLineBreak()
        para.AddText("Você pode definir o ")

        Dim ft As FormattedText = para.AddFormattedText("tamanho")
        ft.Size = 15
        para.AddText(", a ")

        ft = para.AddFormattedText("Cor")
        para.AddText(", a ")

        ft = para.AddFormattedText("fonte ", New MigraDocCore.DocumentObjectModel.Font("Segoe Print"))
        para.AddText(".")
        para.AddLineBreak()

        para.AddText("Você pode definir o texto como ")
        ft = para.AddFormattedText("Subscrito")
        ft.Subscript = True
        para.AddText(", ou ")
        ft = para.AddFormattedText("Sobrescrito")
        ft.Superscript = True
        para.AddText(".")

    End Sub

    ''' <summary>
    ''' The page break is added first because Heading2 does not start a new page on its own.
    ''' </summary>
    Public Sub DemonstraçãoBordaseSombreamento(ByRef Documento As Document)
        '******************************************************************************************
        'Cabeçalho de Bordas e Sombras
        Documento.LastSection.AddPageBreak()
        Documento.LastSection.AddParagraph("Bordas e sombreamentos", "Heading2")

        'Parágrafo com Fundo (borda) apenas em volta dele
        Documento.LastSection.AddParagraph("Borda em torno Parágrafo", "Heading3")
        ' Width 2.5 and distance 3 are plain numbers, which MigraDoc reads as points.
        Dim para As Paragraph = Documento.LastSection.AddParagraph()
        'Defina a borda
        para.Format.Borders.Width = 2.5
        'Defina a Cor da borda
        para.Format.Borders.Color = Colors.Navy
        'Defina a distancia entre o paragrafo e a borda em 3 pontos
        para.Format.Borders.Distance = 3

        para.AddText("Agora é oficial: a fabricante chinesa Lenovo comprou a CCE para conquistar o mercado brasileiro de computadores domésticos. Com a aquisição de 300 milhões de reais, a Lenovo adiciona celulares e televisores ao seu portfólio de produtos e quase dobra sua participação nas vendas de PCs do Brasil.")

        'Texto com sombreamento
        Documento.LastSection.AddParagraph("Sombreamento", "Heading3")
        para = Documento.LastSection.AddParagraph()
        'Faça o sombreamento 
        para.Format.Shading.Color = Colors.LightCoral
        para.AddText("A Lenovo pretende dominar o mercado de PCs nos países emergentes. Na China, país de origem da Lenovo, a fabricante é líder de vendas. Na Índia e na Rússia, a empresa ocupa o primeiro e o terceiro lugar, respectivamente. Por aqui, o objetivo é desbancar a Positivo. ""Nos últimos anos estabelecemos uma posição número 1 em mercados emergentes e esperamos fazer o mesmo no Brasil"", diz o comunicado oficial.")

        'Paragrafo com o estilo TextBox definido em DefinirEstilos
        Documento.LastSection.AddParagraph("Bordas e sombreamento", "Heading3")
        ' The "TextBox" style is created in DefinirEstilos, which must have run on this document
        ' first.
        para = Documento.LastSection.AddParagraph()
        'Aplica o estilo com borda e sombreamento a este parágrafo.
        para.Style = "TextBox"
        para.AddText("A compra da CCE pela Lenovo foi estimada em R$ 300 milhões entre dinheiro em espécie e ações, mas esse é apenas o valor base: o montante ainda pode aumentar em até 400 milhões de reais dependendo de alguns indicadores de desempenho da fabricante brasileira até 2016. O CEO da Lenovo, Yuanqing Yang, considera a CCE uma ""aquisição excelente"" devido a linha de produtos e base de manufatura no Brasil.")
        '*******************************************************************************************************

    End Sub

    ''' <summary>
    ''' Este é o método principal. que chama todos os outros métodos apresentadas para adicionar tabelas.
    ''' Cada método tem um título 1. Você pode definir quantos títulos você quiser
    ''' para cada seção de tabela. Abaixo, a maioria dos métodos chamado é definido e adicionado 
    ''' para a seção final.
    ''' </summary>
    ''' <param name="Documento">O documento que será usado no relatório</param>
    Public Sub DefinirTabelas(ByRef Documento As Document)
        ' The "Tabelas" bookmark is the target of the index entry built in DefinirIndice. Heading1
        ' starts a new page.
        Dim para As Paragraph = Documento.LastSection.AddParagraph("Teste de Tabelas", "Heading1")
        'defina um bookmark para a secção indicada
        para.AddBookmark("Tabelas")

        'Cria tabela textual Simples
        DemonstraçãoTabelaSimples(Documento)

        'Demonstração de Tabela com Alinhamento                              
        DemonstraçãoTabelaAlinhada(Documento)

        'Demonstração de Tabela com Celulas Combinadas
        DemonstraçãoCelulasCombinadas(Documento)
    End Sub

    ''' <summary>
    ''' Tabela textual simples.
    ''' </summary>
    ''' <param name="Documento">Demonstra uma tabela textual Simples</param>
    Public Sub DemonstraçãoTabelaSimples(ByRef Documento As Document)
        Documento.LastSection.AddParagraph("Tabelas Simples", "Heading2")

        Dim tabela As New Table
        'Faça as bordas com largura 
        tabela.Borders.Width = 0.75

        'Crie a primeira coluna com valor 2CMs de largura
        Dim coluna As Column = tabela.AddColumn(Unit.FromCentimeter(2))
        'Crie um alinhamento centralizado
        coluna.Format.Alignment = ParagraphAlignment.Center
        'Crie a segunda coluna de 5 cm
        tabela.AddColumn(Unit.FromCentimeter(5))
        'Crie a linha de cabeçalho com cor de fundo
        Dim linha As Row = tabela.AddRow()
        'Defina a cor da linha
        linha.Shading.Color = Colors.PaleGoldenrod
        'defina as colunas
        Dim cell As Cell = linha.Cells(0)
        cell.AddParagraph("Itens")

        cell = linha.Cells(1)
        cell.AddParagraph("Descrição")

        'adicione as linhas restantes
        linha = tabela.AddRow()
        cell = linha.Cells(0)
        cell.AddParagraph("1")

        cell = linha.Cells(1)
        cell.AddParagraph("Linha 1 da Tabela 1")

        'Adicione a segunda Linha
        linha = tabela.AddRow()
        cell = linha.Cells(0)
        cell.AddParagraph("2")

        cell = linha.Cells(1)
        cell.AddParagraph("Linha 2 de Tabela 1")

        ' The box starts at cell 0,0 and covers 2 columns and 3 rows: the header and the two data
        ' rows. Adding a row or a column means raising these counts.
        tabela.SetEdge(0, 0, 2, 3, Edge.Box, MigraDocCore.DocumentObjectModel.BorderStyle.Single, 1.5, Colors.Black)
        'Adicione a tabela no documento
        Documento.LastSection.Add(tabela)
    End Sub

    ''' <summary>
    ''' Uma tabela com alinhada vertical e Horizontalmente
    ''' </summary>
    ''' <param name="Documento">Documento que será usado para demonstrar a tabela com alinhamento</param>
    Public Sub DemonstraçãoTabelaAlinhada(ByRef Documento As Document)
        Documento.LastSection.AddParagraph("Exemplo de tabela com Celulas Alinhadas", "Heading2")

        ' AddTable attaches the table to the section at once. DemonstraçãoTabelaSimples instead
        ' builds a New Table and adds it at the end.
        Dim table As Table = Documento.LastSection.AddTable()
        table.Borders.Visible = True
        'Defina o sombreamento do formato da tabela
        table.Format.Shading.Color = Colors.LavenderBlush
        'Defina o sombreamento da tabela
        table.Shading.Color = Colors.Salmon

        table.TopPadding = 5
        table.BottomPadding = 5

        'Crie as colunas e defina o alinhamento de cada uma
        Dim coluna As Column
        'colunas esquerda
        coluna = table.AddColumn()
        coluna.Format.Alignment = ParagraphAlignment.Left 'varia

        'colunas Centralizadas
        coluna = table.AddColumn()
        coluna.Format.Alignment = ParagraphAlignment.Center 'varia

        'colunas à direita
        coluna = table.AddColumn()
        coluna.Format.Alignment = ParagraphAlignment.Right 'varia

        'Defina a altura das linhas para 35 pontos para que o alinhamento vertical fique visível
        table.Rows.Height = 35

        Dim arow As Row

        'Linha 1
        arow = table.AddRow()
        ' Only the vertical alignment differs between the three rows. The row height of 35 points
        ' set above makes the difference visible.
        arow.VerticalAlignment = VerticalAlignment.Top 'varia
        arow.Cells(0).AddParagraph("Texto 1")
        arow.Cells(1).AddParagraph("Texto 2")
        arow.Cells(2).AddParagraph("Texto 3")


        'Linha 2
        arow = table.AddRow()
        arow.VerticalAlignment = VerticalAlignment.Center 'varia
        arow.Cells(0).AddParagraph("Texto 1")
        arow.Cells(1).AddParagraph("Texto 2")
        arow.Cells(2).AddParagraph("Texto 3")

        'Linha 3
        arow = table.AddRow()
        arow.VerticalAlignment = VerticalAlignment.Bottom 'varia
        arow.Cells(0).AddParagraph("Texto 1")
        arow.Cells(1).AddParagraph("Texto 2")
        arow.Cells(2).AddParagraph("Texto 3")
    End Sub


    ''' <summary>
    ''' Métodos que mostra como Combinar células em tabelas
    ''' </summary>
    Public Sub DemonstraçãoCelulasCombinadas(ByRef Documento As Document)
        Documento.LastSection.AddParagraph("Celulas Combinadas", "Heading2")

        Dim table As Table = Documento.LastSection.AddTable()
        table.Borders.Visible = True
        table.TopPadding = 5
        table.BottomPadding = 5

        'coluna esquerda
        Dim coluna As Column = table.AddColumn()
        coluna.Format.Alignment = ParagraphAlignment.Left

        'coluna central
        coluna = table.AddColumn()
        coluna.Format.Alignment = ParagraphAlignment.Center

        'coluna direita
        coluna = table.AddColumn()
        coluna.Format.Alignment = ParagraphAlignment.Right

        table.Rows.Height = 35

        Dim arow As Row
        arow = table.AddRow()

        arow.Cells(0).AddParagraph("Combinado com celula à direita")
        ' MergeRight = 1 joins this cell with the one to its right, spanning columns 0 and 1 of
        ' the three.
        arow.Cells(0).MergeRight = 1

        arow = table.AddRow()
        arow.VerticalAlignment = VerticalAlignment.Bottom

        ' MergeDown = 1 makes this cell span rows 1 and 2, so the third row added below must exist
        ' for the merge to have a row to cover.
        arow.Cells(0).MergeDown = 1
        arow.Cells(0).VerticalAlignment = VerticalAlignment.Bottom
        arow.Cells(0).AddParagraph("Combinado com celula abaixo")

        ' Row without MergeDown
        table.AddRow()
    End Sub

#End Region

#Region "Funções para Geração de Pedidos"
    ''' <summary>
    ''' Returns a DataSet with a "Pedidos" table and an "Itens" table, reached by these names
    ''' elsewhere. When infp is given, it is also filled from the first order row.
    ''' </summary>
    Public Function PegarPedido(ByVal cod_pedido As String, Optional ByRef infp As inf_dm_pedido = Nothing)
        Dim ds As New DataSet
        Dim qrspedidos As String = "select * from (" & views.dpcv_pedidos & ") where cod_pedidope = " & cod_pedido
        ' The empty descricao column gives each item row a slot for the product description looked
        ' up in the loop below.
        Dim qrsitens As String = "select pi.*, '' as descricao from (" & views.dpcv_peditens & ") pi where pi.cod_pedidope = " & cod_pedido

        'Crie as tabelas necessárias para esta clase
        Dim pedidos As New DataTable
        Dim itens As New DataTable
        'Coloca neles os nomes que serão utilizados para cada
        pedidos.TableName = "Pedidos"
        itens.TableName = "Itens"
        'Use as tabelas acima ao criar os Data Adapters
        AtualizacaoWS.DataAdapter(qrspedidos, principal.ConexãoBD_Cliente.RetConexão).Fill(pedidos)
        ' The order and its items both come from the client connection. Descriptions and names are
        ' read from the remote one.
        AtualizacaoWS.DataAdapter(qrsitens, principal.ConexãoBD_Cliente.RetConexão).Fill(itens)

        Dim qrsdescricao As String = String.Empty
        For i As Integer = 0 To itens.Rows.Count - 1
            Try
                ' OLE DB binds "?" placeholders by position, so the parameter name passed to
                ' AddWithValue does not matter, but the order of added parameters does.
                qrsdescricao = "select p.descricao from valbera_produtos p where p.cod_produto = ?"
                ' One command and one round trip per item row.
                Dim dbcomm As New OleDb.OleDbCommand(qrsdescricao, principal.ConexãoBD_Remoto.RetConexão)
                dbcomm.Parameters.AddWithValue("?", itens.Rows(i).Item("cod_produto"))
                ' When no product matches, ExecuteScalar returns Nothing and ToString throws, so
                ' the Catch writes "Produto descontinuado". A lost connection or any other error
                ' in this block ends with the same label.
                itens.Rows(i).Item("descricao") = dbcomm.ExecuteScalar.ToString
            Catch ex As Exception
                itens.Rows(i).Item("descricao") = "Produto descontinuado"
            End Try
        Next

        'Adicione as tabelas ao DataSet
        ds.Tables.Add(pedidos)
        ds.Tables.Add(itens)

        ' And evaluates both sides, and neither side changes anything. The infp fields are filled
        ' only when the order exists and an infp was passed.
        If pedidos.Rows.Count > 0 And Not IsNothing(infp) Then
            infp.RepresentanteSelecionado = pedidos.Rows(0).Item("cod_representante")
            ' The representative name depends on the code read on the line above, so the two must
            ' stay in this order.
            infp.nomeRepresentanteSelecionado = AtualizacaoWS.Command("select nome from valbera_representantes where cod_repres = " & infp.RepresentanteSelecionado, principal.ConexãoBD_Remoto.RetConexão).ExecuteScalar
            infp.SegmentoSelecionado = pedidos.Rows(0).Item("cod_segmento")
            infp.TabelaSelecionada = pedidos.Rows(0).Item("cod_tabela")
            infp.FormaSelecionada = pedidos.Rows(0).Item("cod_formapgto")
            infp.EmpresaSelecionada = pedidos.Rows(0).Item("cod_empresa")
            infp.CondiçãoSelecionada = pedidos.Rows(0).Item("cod_prazo")
            infp.CLienteSelecionado = pedidos.Rows(0).Item("cod_cliente")
            ' The adjustment is stored as a multiplier: a percentualajuste of 5 gives (100 + 5) /
            ' 100 = 1.05, and -10 gives 0.9. The lookup uses the company, table and term codes
            ' read from the order row above, so those assignments must stay before this line.
            infp.PercentualdeAjuste = (100 + AtualizacaoWS.Command("select percentualajuste from valbera_condicaopgtotabelapreco where cod_empresa = " & infp.EmpresaSelecionada & " and cod_tabela = " & infp.TabelaSelecionada & " and cod_prazo = " & infp.CondiçãoSelecionada, principal.ConexãoBD_Remoto.RetConexão).ExecuteScalar) / 100
        End If

        Return ds
    End Function
#End Region


End Class
