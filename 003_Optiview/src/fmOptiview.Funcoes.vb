Imports System.Data.SqlClient
Imports FensaRia

Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    'Posição x atual da máquina de corte
    'Id do Lote de corte


#Region "Funções"

    ''' <summary>
    ''' Returns the product code of lote CodLote from LOTES_CB. On any error it shows a message box
    ''' and returns an empty string. The lote value goes in as a parameter, not as part of the SQL
    ''' text.
    ''' </summary>
    Private Function GetProdutoFromLoteCB(ByVal CodLote As String)
        Dim cn As SqlConnection = Nothing
        Dim Produto As String = String.Empty
        Dim strConn As String = My.Settings.BrirobexConnectionString

        Try
            cn = New SqlConnection(strConn)
            Dim comando As New SqlCommand
            With comando
                .CommandType = CommandType.Text
                .CommandText = "SELECT COD_PRODUTO FROM LOTES_CB WHERE COD_LOTE = @CodLote"
                .Parameters.AddWithValue("@CodLote", CodLote)
                .Connection = cn
            End With
            cn.Open()
            ' ExecuteScalar reads the first column of the first row, so with several rows for one
            ' lote only the first counts. With no row the result is Nothing, not an empty string.
            Produto = comando.ExecuteScalar()
        Catch ex As Exception
            MsgBox("Erro ao verificar produto do lote a cortar!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Application.ProductName.ToString)
            Produto = String.Empty
        Finally
            ' Runs after success or failure, so the connection is closed either way.
            cn.Close()
        End Try

        Return Produto
    End Function

    ''' <summary>
    ''' Reads every row of the cut grid into a 301-slot array (0 to 300), so the grid must hold no
    ''' more than 301 rows. Slots past the last row stay Nothing, which Find_Previous_X and
    ''' Find_Next_X skip. An empty grid gives one zero-size cut in slot 0.
    ''' </summary>
    Private Function Carrega_Cut()

        'Inicia Vetor de Cuts
        Dim Cut(300) As Cut
        'Inicializa variáveis de carregamento de dados
        Dim Cut_Num, Cut_Sheet_ID, ID_Lote As Integer
        Dim Num_Piece As Integer
        Dim Num_Lote As String
        Dim Cut_TX, Cut_TY, Cut_BX, Cut_BY, Cut_Thickness As Integer

        'Traça Cortes na chapa
        'Verifica se há peça na chapa
        If CutDataGridView.Rows.Count <> 0 Then
            'Verifica todos os cortes que estão na chapa
            Dim i As Integer
            'Zera Variável de Finalização de Cortes da Chapa
            i = 0
            ' Each cell passes through Formata_Valor, so a DBNull coordinate or thickness becomes
            ' 0.
            For Each Linha_Cuts As DataGridViewRow In CutDataGridView.Rows
                'Recebe o Id de controle do Corte
                Cut_Num = Formata_Valor(Linha_Cuts.Cells("Cut_ID_Cut").Value, TypeCode.Int16)
                'Recebe o Id da chapa que foi cortada
                Cut_Sheet_ID = Formata_Valor(Linha_Cuts.Cells("Cut_Num").Value, TypeCode.Int16)
                'Recebe o Código do Lote que ficou associado ao Corte
                Num_Lote = Formata_Valor(Linha_Cuts.Cells("Cut_ID_Lote").Value, TypeCode.String)
                'Recebe o Número da Chapa que está contida naquele corte
                Num_Piece = Formata_Valor(Linha_Cuts.Cells("Cut_Sheet").Value, TypeCode.Int16)
                'Recebe a Coordenada X Superior Esquerda
                Cut_TX = Formata_Valor(Linha_Cuts.Cells("Cut_TopX").Value, TypeCode.Int16)
                'Recebe a Coordenada Y Superior Esquerda
                Cut_TY = Formata_Valor(Linha_Cuts.Cells("Cut_TopY").Value, TypeCode.Int16)
                'Recebe a Coordenada X Inferior Direita
                Cut_BX = Formata_Valor(Linha_Cuts.Cells("Cut_BottomX").Value, TypeCode.Int16)
                'Recevbe a Coordenada Y Inferior Direita
                Cut_BY = Formata_Valor(Linha_Cuts.Cells("Cut_BottomY").Value, TypeCode.Int16)
                'Recebe a Espessura do Corte
                Cut_Thickness = Formata_Valor(Linha_Cuts.Cells("Cut_Thickness").Value, TypeCode.Int16)
                'Recebe o Id da chapa de controle do Corte
                ID_Lote = Formata_Valor(Linha_Cuts.Cells("Cut_Id_Sheet_Info").Value, TypeCode.Int16)

                'Carrega Valores na Coleção de Cuts
                Cut(i) = New Cut(Cut_TX, Cut_TY, Cut_BX, Cut_BY, Cut_Thickness)
                'Incrementa Index da Coleção de cortes
                i = i + 1
            Next

        Else 'Não há cortes na chapa
            'Inicia vetor de cortes com coordenadas 0,0 - Retangulos com altura e largura 0 não são desenhados
            Cut(0) = New Cut(0, 0, 0, 0, 0)

        End If

        'Retorna os valores de Cut
        Return Cut
    End Function

    ''' <summary>
    ''' Returns True (left machine) by default, including for a sheet with no cuts. It is False only
    ''' when the first cut's Tx is greater than the last cut's, e.g. first Tx 1200 and last Tx 300.
    ''' Needs getCut(getNoCuttings - 1) to be set whenever getNoCuttings is above 0.
    ''' </summary>
    Private Function Is_Left_Machine(ByVal Sheet As SheetInfo)

        'Cria variável de controle de máquina
        Dim Left_Machine As Boolean

        'Assume que a maquina está no lado esquerdo
        Left_Machine = True

        'Verifica se a chapa está na máquina e se não é um duplo corte
        If Sheet.getNoCuttings > 0 Then
            'Verifica se o corte dá vários passes. Se ele passa o corte pela origem, a máquina é a direita
            If Sheet.getCut(0).getTx > Sheet.getCut(Sheet.getNoCuttings - 1).getTx Then
                'Indica que a máquina é a direita
                Left_Machine = False
            End If
        End If

        Return Left_Machine

    End Function

    ''' <summary>
    ''' Scans cut slots from 299 down to 0, skipping Nothing. Returns the Tx of the first full-width
    ''' cut with Tx below Current_X, or 0 when none is found. With full-width cuts stored at Tx 300,
    ''' 600, 900 and Current_X 750, 900 is passed over and 600 is returned.
    ''' </summary>
    Private Function Find_Previous_X(ByVal Current_X As Integer, ByVal Sheet_Info() As SheetInfo, ByVal Sheet_Number As Integer)
        'Procura TopX do corte imediatamente anterior
        Dim i As Integer = 299
        Dim Stop_Search As Boolean = False

        'Verifica vetor de cortes a partir do final até acher algum com Top_X menor que o que está sendo pesquisado e igual a 0. Há um erro nessa programção, para ganhos de desempenho, o vetor de cortes pode, a partir do momento que acha um corte que não passou, terminar a pesquisa, pois implícitamente todos os cortes estão lado a lado, não pode haver vazio ( A não ser quando tem uma peça grande na parte de cima das chapas, basendo-se que não se tem espaços vazios, a pesquisa pode ser parada, mas para isso, os cortes precisam ser verificados com uma complexidade maior)
        While i >= 0
            If Not IsNothing(Sheet_Info(Sheet_Number).getCut(i)) Then

                ' A cut counts only if it spans the whole sheet width, with Ty 0 and By equal to
                ' getWidth. On a sheet 1600 wide, a cut from Ty 0 to By 1600 counts, but one
                ' ending at By 800 does not.
                If Sheet_Info(Sheet_Number).getCut(i).getTy = 0 And _
                    Sheet_Info(Sheet_Number).getCut(i).getBy = Sheet_Info(Sheet_Number).getWidth And _
                    Sheet_Info(Sheet_Number).getCut(i).getTx < Current_X Then

                    Return Sheet_Info(Sheet_Number).getCut(i).getTx
                End If
            End If
            i = i - 1
        End While

        Return 0
    End Function

    ''' <summary>
    ''' Returns the X of the next cut on sheet Sheet_Number, or -1 when there is none.
    ''' Find_Previous_X reports "not found" as 0, but this function uses -1. A sheet with no cuts
    ''' always gives -1.
    ''' </summary>
    Private Function Find_Next_X(ByVal Current_X As Integer, ByVal Sheet_Info() As SheetInfo, ByVal Sheet_Number As Integer)
        Dim i As Integer = 0
        Dim Stop_Search As Boolean = False
        Dim Left_Machine As Boolean = Is_Left_Machine(Sheet_Info(Sheet_Number))

        If Sheet_Info(Sheet_Number).getNoCuttings > 0 Then
            If Not Left_Machine Then 'Máquina é a direita (2 Passes) - Procura menor

                Left_Machine = False
                'O primeiro corte desta chapa já é o próximo
                If Current_X = 0 Then
                    Current_X = Sheet_Info(Sheet_Number).getLength
                    Return Current_X
                End If
            Else 'Máquina é a esquerda (1 Passe)

                Left_Machine = True
                'O primeiro corte desta chapa já é o próximo
                If Current_X = 0 Then
                    Current_X = Sheet_Info(Sheet_Number).getLength
                    Return Current_X
                End If

                ' For a left-side machine, a nonzero Current_X goes on to the forward search
                ' below.
            End If
        Else 'Chapa não está sendo cortada
            Return -1
        End If

        ' Scans only the first getNoCuttings slots, in stored order, and returns the first
        ' full-width cut whose Tx is below Current_X. The right-side case is the one where the
        ' first cut's Tx is above the last's. With stored Tx 900, 600, 300 and Current_X 750, 900
        ' is passed over and 600 is returned.
        If Not Left_Machine Then ' Máquina é a direita - pas menor
            'Procura TopX do corte imediatamente anterior
            While i < Sheet_Info(Sheet_Number).getNoCuttings
                If Not IsNothing(Sheet_Info(Sheet_Number).getCut(i)) Then

                    If Sheet_Info(Sheet_Number).getCut(i).getTy = 0 And _
                        Sheet_Info(Sheet_Number).getCut(i).getBy = Sheet_Info(Sheet_Number).getWidth And _
                        Sheet_Info(Sheet_Number).getCut(i).getTx < Current_X Then

                        Return Sheet_Info(Sheet_Number).getCut(i).getTx
                    End If
                End If
                i = i + 1
            End While
            Return -1
        Else 'Máquina é a esquerda - pas maior
            'Procura TopX do corte imediatamente posterior
            While i < 300 And Not Stop_Search
                If Not IsNothing(Sheet_Info(Sheet_Number).getCut(i)) Then

                    If Sheet_Info(Sheet_Number).getCut(i).getTy = 0 And _
                        Sheet_Info(Sheet_Number).getCut(i).getBy = Sheet_Info(Sheet_Number).getWidth And _
                        Sheet_Info(Sheet_Number).getCut(i).getTx > Current_X Then

                        Return Sheet_Info(Sheet_Number).getCut(i).getTx
                    End If

                Else 'Não achou o próximo corte nesta passada
                    Stop_Search = True

                End If

                i = i + 1
            End While
            Return -1
        End If
    End Function

    Public Sub Configura_Botoes(ByVal Avanco_Chapa As Boolean)

        If Avanco_Chapa = False Then
            btnFirst.Enabled = False
            btnLast.Enabled = False
        Else
            btnFirst.Enabled = True
            btnLast.Enabled = True

        End If
    End Sub


    ''' <summary>
    ''' Same layout as Carrega_Cut: up to 301 wastes, read from whatever the waste grid holds when
    ''' called. No rows gives one zero-size waste in slot 0.
    ''' </summary>
    Private Function Carrega_Waste()

        'Inicia vetor de Wastes
        Dim Waste(300) As Waste

        'Zera variáveis de carregamento de dados
        Dim Waste_TX, Waste_TY, Waste_BX, Waste_BY As Integer
        Dim Waste_Sheet_ID, Waste_Num, Waste_ID As Integer

        'Traça Wastes na chapa
        'Verifica se há waste na chapa
        If WasteDataGridView.Rows.Count > 0 Then
            'Verirfica todas as wastes que estão na chapa
            Dim i As Integer
            'Zera variável de Finalização das Wastes da Chapa
            i = 0
            For Each Linha_Wastes As DataGridViewRow In WasteDataGridView.Rows
                'Recebe o ID da Waste
                Waste_ID = Formata_Valor(Linha_Wastes.Cells("Waste_Id_Waste").Value, TypeCode.Int16)
                'Recebe o Número da Waste
                Waste_Num = Formata_Valor(Linha_Wastes.Cells("Waste_Num").Value, TypeCode.Int16)
                'Recebe a Coordenada X Superior Esquerda
                Waste_TX = Formata_Valor(Linha_Wastes.Cells("Waste_TopX").Value, TypeCode.Int16)
                'Recebe a Coordenada Y Superior Esquerda
                Waste_TY = Formata_Valor(Linha_Wastes.Cells("Waste_TopY").Value, TypeCode.Int16)
                'Recebe a Coordenada X Inferior Direita
                Waste_BX = Formata_Valor(Linha_Wastes.Cells("Waste_BottomX").Value, TypeCode.Int16)
                'Recebe a Coordenada Y Inferior Direita
                Waste_BY = Formata_Valor(Linha_Wastes.Cells("Waste_BottomY").Value, TypeCode.Int16)
                'Recebe o ID da Chapa de Controle
                Waste_Sheet_ID = Formata_Valor(Linha_Wastes.Cells("Waste_Id_Sheet_Info").Value, TypeCode.Int16)

                'Carrega o Vetor de Waste
                Waste(i) = New Waste(Waste_TX, Waste_TY, Waste_BX, Waste_BY)

                'Incrementa Index da Coleção de Wastes
                i = i + 1
            Next
        Else 'Não há wastes na chapa

            'Inicia vetor de wastes com coordenadas 0,0 - Retangulos com altura e largura 0 não são desenhados
            Waste(0) = New Waste(0, 0, 0, 0)

        End If


        Return Waste
    End Function

    ''' <summary>
    ''' Same layout for pieces, which also carry the demand index and external index. At most 301
    ''' rows fit, and no rows gives one zero-size piece in slot 0.
    ''' </summary>
    Private Function Carrega_Piece()

        'inicia vetor de Peças
        Dim Piece(300) As Piece

        'Zera variáveis de carregamento de dados
        Dim Piece_TX, Piece_TY, Piece_BX, Piece_BY As Integer
        Dim Piece_Sheet_ID, Piece_Num, Piece_ID_Piece As Integer
        Dim Piece_Demand_Index, Piece_External_Index As Integer

        'Traça Pieces na chapa
        'verifica se há peça na chapa
        If PieceDataGridView.Rows.Count > 0 Then
            'Verifica todas as pieces na chapa
            Dim i As Integer
            'Zera variável de Finalização das pieces da Chapa
            i = 0
            For Each Linha_Pieces As DataGridViewRow In PieceDataGridView.Rows
                'Recebe o ID da Piece
                Piece_ID_Piece = Formata_Valor(Linha_Pieces.Cells("Piece_ID_Piece").Value, TypeCode.Int16)
                'Recebe o ID da Chapa que foi cortada
                Piece_Sheet_ID = Formata_Valor(Linha_Pieces.Cells("Piece_Id_SheetInfo").Value, TypeCode.Int16)
                'Recebe o Número da Piece Contida naquela chapa
                Piece_Num = Formata_Valor(Linha_Pieces.Cells("Piece_Num").Value, TypeCode.Int16)
                'Recebe a Coordenada X Superior Esquerda
                Piece_TX = Formata_Valor(Linha_Pieces.Cells("Piece_TopX").Value, TypeCode.Int16)
                'Recebe a Coordenada Y Superior Esquerda
                Piece_TY = Formata_Valor(Linha_Pieces.Cells("Piece_TopY").Value, TypeCode.Int16)
                'Recebe a Coordenada X Inferior Direita
                Piece_BX = Formata_Valor(Linha_Pieces.Cells("Piece_BottomX").Value, TypeCode.Int16)
                'Recebe a Coordenada Y Inferior Direita
                Piece_BY = Formata_Valor(Linha_Pieces.Cells("Piece_BottomY").Value, TypeCode.Int16)
                'Recebe o Demand Index da Chapa
                Piece_Demand_Index = Formata_Valor(Linha_Pieces.Cells("Piece_DemandIndex").Value, TypeCode.Int16)
                'Recebe o Id Externo
                Piece_External_Index = Formata_Valor(Linha_Pieces.Cells("Piece_ExternalIndex").Value, TypeCode.Int16)

                'Carrega Vetor de Piece
                Piece(i) = New Piece(Piece_TX, Piece_TY, Piece_BX, Piece_BY, Piece_Demand_Index, Piece_External_Index)

                'Incrementa Index da Coleção de Pieces
                i = i + 1
            Next

        Else 'Não há pieces na chapa
            'Inicializa último vetor - Peça 0 (0 a 0) com ID e index de demand_id e externalindex 0 - Não será apresentado no gráfico
            Piece(0) = New Piece(0, 0, 0, 0, 0, 0)
        End If

        Return Piece

    End Function

    ''' <summary>
    ''' Builds one SheetInfo per row of the sheet grid, at most 501 (indices 0 to 500). For each row
    ''' it first makes that row the current cell and only then calls Carrega_Cut, Carrega_Waste and
    ''' Carrega_Piece. Those read whatever the cut, waste and piece grids hold at that moment, so
    ''' keep the selection ahead of those calls.
    ''' </summary>
    Private Function Carrega_SheetInfo()
        'inicia Vetor de Info
        Dim Info(500) As SheetInfo

        'Zera variáveis de carregamento de dados
        Dim id_Info, Info_num, info_length, Info_width, Info_NoCuttings, Info_NoPieces, Info_NoWastes As Integer
        Dim info_CoveredSurface As Double
        Dim Info_cnc As String
        Dim Info_Lote As String
        'Zera Variáveis de Esbocamento
        Dim Info_Esb_X, Info_esb_y As Integer
        Dim Info_Index As Long

        Dim Cuts() As Cut
        Dim Wastes() As Waste
        Dim Pieces() As Piece


        'Verifica se Possui Registros de Chapa - Há a necessidade de desenhar chapas no scenario ?
        If SheetInfoDataGridView.Rows.Count > 0 Then

            Dim i As Integer
            'Zera o índice das chapas
            i = 0
            'Verifica Todos os Registros de Chapa
            For Each Linha_Chapa As DataGridViewRow In SheetInfoDataGridView.Rows
                'Recebe o Id da Informação da Chapa
                id_Info = Formata_Valor(Linha_Chapa.Cells("SheetInfo_ID_Sheet_Info").Value, TypeCode.Int16)
                'Recebe o Lote de Origem da chapa
                Info_Lote = Formata_Valor(Linha_Chapa.Cells("SheetInfo_ID_Lote").Value, TypeCode.String)
                'Recebe o Número da Chapa de Controle
                Info_num = Formata_Valor(Linha_Chapa.Cells("SheetInfo_Num").Value, TypeCode.Int16)
                'Recebe o número de referência do corte
                Info_Index = Formata_Valor(Linha_Chapa.Cells("SheetInfo_lngSheetIndex").Value, TypeCode.Single)
                'Recebe o Comprimento da Chapa
                info_length = Formata_Valor(Linha_Chapa.Cells("SheetInfo_length").Value, TypeCode.Int16)
                'Recebe a Largura da Chapa
                Info_width = Formata_Valor(Linha_Chapa.Cells("SheetInfo_width").Value, TypeCode.Int16)
                'Recebe a Superfície da Chapa
                info_CoveredSurface = Formata_Valor(Linha_Chapa.Cells("SheetInfo_dblCoveredSurface").Value, TypeCode.Double)
                'Recebe o Número de cortes da Chapa
                Info_NoCuttings = Formata_Valor(Linha_Chapa.Cells("SheetInfo_intNoCuttings").Value, TypeCode.Int16)
                'Recebe o Número de Peças da Chapa
                Info_NoPieces = Formata_Valor(Linha_Chapa.Cells("SheetInfo_intNoPieces").Value, TypeCode.Int16)
                'Recebe o Número de Waste que existe na Chapa
                Info_NoWastes = Formata_Valor(Linha_Chapa.Cells("SheetInfo_intNoWastes").Value, TypeCode.Int16)
                'Recebe o CNC de Corte da Chapa
                Info_cnc = Formata_Valor(Linha_Chapa.Cells("SheetInfo_cnc").Value, TypeCode.String)
                'Recebe a Coordenada X de Esboçamento da Chapa
                Info_Esb_X = Formata_Valor(Linha_Chapa.Cells("SheetInfo_EsbX").Value, TypeCode.Int16)
                'Recebe a Coordenada Y de Esboçamento da Chapa
                Info_esb_y = Formata_Valor(Linha_Chapa.Cells("SheetInfo_EsbY").Value, TypeCode.Int16)


                'Coloca o Foco na Linha para que a chapa de controle aparece na tela
                With SheetInfoDataGridView
                    'Desmarca a célula atual
                    .CurrentCell.Selected = False
                    'Marca os Datagrid Com a chapa selecionada
                    .Rows.Item(i).Cells(0).Selected = True
                    'Define a célula atual
                    .CurrentCell = .SelectedCells(0)
                End With

                'Inicializa vetor de controle de Cortes
                Cuts = Carrega_Cut()
                'Inicializa vetor de controle de Wastes
                Wastes = Carrega_Waste()
                'Inicializa vetor de controle de peças
                Pieces = Carrega_Piece()

                'Inicializa vetor principal de informações da chapa
                Info(i) = New SheetInfo(Info_Index, info_length, Info_width, info_CoveredSurface, Info_NoCuttings, _
                                            Cuts, Info_NoPieces, Pieces, Info_NoWastes, Wastes, _
                                            Info_cnc, Info_Esb_X, Info_esb_y)

                ' The same i indexes Info and the grid row being selected, so Info(k) belongs to
                ' sheet grid row k.
                i = i + 1

            Next
        Else  'Não há chapas à serem cortadas - Sheet_Info será null (Não será utilizado no gráfico)
            ' With no sheet rows every slot of Info is Nothing, so callers must check Info(0)
            ' before use.
            Info(0) = Nothing
        End If

        Return Info

    End Function

    ''' <summary>
    ''' Returns Object. Only DBNull is treated as empty; any other value comes back as it came,
    ''' except that strings are trimmed and dates parsed. A numeric Tipo such as Int16 neither
    ''' converts nor range-checks the value. The conversion happens when the caller assigns the
    ''' result, e.g. to an Integer or a Long.
    ''' </summary>
    Private Function Formata_Valor(ByVal Valor As Object, ByVal Tipo As System.TypeCode)
        '
        '   Formata o valor recebido de acordo com o tipo.
        '   Para valores numéricos vazios ou o nulos, o retorno é Zero ("0")
        '   Para valores do tipo caractér vazios ou nulos, o retorno é "" (vazio)
        '   Para valores do tipo DateTime vazios ou nulos, o retorno é Nothing
        'Parâmetros =>
        '   Valor = Objeto com o valor a ser formatado
        '   Tipo = Tipo da variável a ser formatada

        Select Case Tipo

            Case TypeCode.String    'Alfanumérico
                If IsDBNull(Valor) Then
                    Return ""
                Else
                    ' Valor must not be Nothing here, since only DBNull is caught above.
                    Return Valor.ToString.Trim
                End If

            Case TypeCode.DateTime  'Datas
                If IsDBNull(Valor) Then
                    Return Nothing
                Else
                    ' DateValue keeps only the date part, so any time in the text is dropped.
                    Return DateValue(Valor.ToString.Trim)
                End If

            Case TypeCode.Byte, TypeCode.Char, TypeCode.Decimal, TypeCode.Double, TypeCode.Int16, _
                 TypeCode.Int32, TypeCode.Int64, TypeCode.SByte, TypeCode.Single, _
                 TypeCode.UInt16, TypeCode.UInt32, TypeCode.UInt64    'Numéricos
                If IsDBNull(Valor) Then
                    Return 0
                Else
                    Return Valor
                End If

            Case TypeCode.Boolean   'Boolean
                If IsDBNull(Valor) Then
                    Return False
                Else
                    Return Valor
                End If

            Case TypeCode.Object    'Objetos
                If IsDBNull(Valor) Then
                    Return Nothing
                Else
                    Return Valor
                End If

            ' For these type codes the result is Nothing whatever Valor holds.
            Case TypeCode.DBNull, TypeCode.Empty    'Ordinais nulos
                Return Nothing

            Case Else   'Caso não seja um tipo especificado, o valor é retornado
                Return Valor


        End Select


    End Function

    ''' <summary>
    ''' Takes a "GLabel_" label off the form and releases it with its font.
    ''' </summary>
    Private Sub Remove_GLabel(ByVal Label As Control)
        Dim Fonte As Font = Label.Font
        Me.Controls.Remove(Label)
        Label.Dispose()
        If Fonte IsNot Me.Font Then Fonte.Dispose()
    End Sub

    ''' <summary>
    ''' Shows Imagem in Picture1 and releases the picture it replaces.
    ''' </summary>
    Private Sub Mostra_Imagem(ByVal Imagem As Image)
        Dim Anterior As Image = Picture1.Image
        Picture1.Image = Imagem
        If Anterior IsNot Nothing Then Anterior.Dispose()
    End Sub

#End Region

End Class
