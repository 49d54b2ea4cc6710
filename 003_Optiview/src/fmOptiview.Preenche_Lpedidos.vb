' Expands each lot line of LOTES_LNDataGridView into one entry per glass unit, fills the Lpedidos
' and inf_vidros arrays, and rebuilds GridFormaLinha as a table of every unit's shape values. A
' line with a shape code loads its template from TABELA_MOLDES_CB into GridFormaLinha and reads it
' cell by cell; a line without one gets zeroed shape fields. Only units without a shape are
' counted per glass/line key in LinhasVidros through InserirInfoLinhaLote. That counting needs the
' reset of LinhasVidros at the start of Preenche_Lpedidos_GridFormas.
Imports System.Data.SqlClient
Imports System.Data
Imports Microsoft.Reporting.WinForms
Imports FensaRia.FensaRia

Imports DevComponents.DotNetBar

Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lpedidos and inf_vidros are not resized here, so each must already hold at least the sum of
    ''' Lotes_LN_QuantVD over all rows. Their indexes keep running from 0 across rows and do not
    ''' restart for each row.
    ''' </summary>
    Private Sub Preenche_Lpedidos_GridFormas()
        '=================================== Inserir na Grid 1
        Dim Total_Linhas_Lotes_LN As Integer = LOTES_LNDataGridView.RowCount
        TotalVidros = 0
        txtCnc.Text = ""
        Chapa_Actual = 0

        ' Gives one slot per lot line, each marked "Novo" as free. InserirInfoLinhaLote claims
        ' these slots, so this reset must run before the loop. With zero rows, ReDim to -1 gives
        ' an empty array and nothing is counted.
        ReDim LinhasVidros(Total_Linhas_Lotes_LN - 1)
        For a As Integer = 0 To LinhasVidros.Length - 1
            LinhasVidros(a).Vidro = "Novo"
            LinhasVidros(a).Actual = 0
            LinhasVidros(a).Total = 0
        Next

        Dim QuantLinhaVidros As Integer = 0
        QuantLinhaVidros = 0
        Dim QuantLinhaVidros_Grid2 As Integer = 0

        For i = 0 To Total_Linhas_Lotes_LN - 1


            If LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_CodForma").Value = 0 Then

                ' The loop runs once per unit, so a QuantVD of 0 gives For j = 0 To -1 and adds no
                ' entries.
                For j As Integer = 0 To (Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_QuantVD").Value - 1)

                    Lpedidos(QuantLinhaVidros).Cod_OP = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_OP").Value
                    Lpedidos(QuantLinhaVidros).Cod_Linha = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_Linha").Value.ToString()
                    ' Grid measures are divided by 10 when stored, so a Med_X of 12500 is stored
                    ' as 1250.
                    Lpedidos(QuantLinhaVidros).Med_X = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Med_X").Value / 10
                    Lpedidos(QuantLinhaVidros).Med_Y = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Med_Y").Value / 10
                    Lpedidos(QuantLinhaVidros).Quantidade = 1
                    Lpedidos(QuantLinhaVidros).CodForma = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_CodForma").Value
                    Lpedidos(QuantLinhaVidros).Linha = 0
                    Lpedidos(QuantLinhaVidros).MrgT = 0
                    Lpedidos(QuantLinhaVidros).MrgB = 0
                    Lpedidos(QuantLinhaVidros).MrgE = 0
                    Lpedidos(QuantLinhaVidros).MrgD = 0
                    Lpedidos(QuantLinhaVidros).Diametro = 0
                    Lpedidos(QuantLinhaVidros).Raio = 0
                    Lpedidos(QuantLinhaVidros).AlturaEsq = 0
                    Lpedidos(QuantLinhaVidros).AlturaDir = 0
                    Lpedidos(QuantLinhaVidros).Base = 0
                    Lpedidos(QuantLinhaVidros).AnguloEntrada = 0
                    Lpedidos(QuantLinhaVidros).AnguloSaida = 0
                    Lpedidos(QuantLinhaVidros).TipoMolde = 0
                    'NOVO 22/03/2012
                    Lpedidos(QuantLinhaVidros).Altura = 0
                    'fim novo
                    QuantLinhaVidros = QuantLinhaVidros + 1
                    ' Each unit is registered separately, so a line with QuantVD 3 adds 3 to
                    ' Actual and Total of its key.
                    Me.InserirInfoLinhaLote(Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_OP").Value, Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_Linha").Value.ToString())

                Next
            Else
                ' Clearing the columns lets the binding below create them again from the query
                ' result. The cell numbers read afterwards follow the column order returned by
                ' SELECT *, and only the first returned row is used.
                Me.GridFormaLinha.Columns.Clear()
                Dim strConnectionString As String = My.Settings.BrirobexConnectionString
                Dim cnnHoldTable As New SqlConnection(strConnectionString)
                ' The shape code is passed as a parameter, not joined into the SQL text. Fill
                ' opens and closes the connection itself.
                Dim odaHoldsAdapt As New SqlDataAdapter("SELECT * FROM " & _
                        "TABELA_MOLDES_CB WHERE codigo_auto = @codigo_auto", cnnHoldTable)
                odaHoldsAdapt.SelectCommand.Parameters.AddWithValue("@codigo_auto", Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_CodForma").Value.ToString)
                Dim dtsHold As New DataSet()
                odaHoldsAdapt.Fill(dtsHold, "TABELA_MOLDES_CB")
                Me.GridFormaLinha.DataSource = dtsHold.Tables("TABELA_MOLDES_CB")
                Me.GridFormaLinha.Refresh()
                For j As Integer = 0 To (Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_QuantVD").Value - 1)
                    Lpedidos(QuantLinhaVidros).Cod_OP = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_OP").Value.ToString
                    Lpedidos(QuantLinhaVidros).Cod_Linha = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_Linha").Value.ToString()
                    Lpedidos(QuantLinhaVidros).Med_X = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Med_X").Value / 10
                    Lpedidos(QuantLinhaVidros).Med_Y = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Med_Y").Value / 10
                    Lpedidos(QuantLinhaVidros).Quantidade = 1
                    Lpedidos(QuantLinhaVidros).CodForma = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_CodForma").Value
                    ' Template cells are read by position: 0 goes to Linha, 2 to TipoMolde, 3 to 6
                    ' to the margins, 7 to Diametro, 8 to Raio, 9 to Altura, 10 and 11 to the side
                    ' heights, 12 to Base, and 13 and 14 to the angles.
                    Lpedidos(QuantLinhaVidros).Linha = Me.GridFormaLinha.Rows(0).Cells(0).Value.ToString()
                    Lpedidos(QuantLinhaVidros).MrgT = Me.GridFormaLinha.Rows(0).Cells(3).Value.ToString()
                    Lpedidos(QuantLinhaVidros).MrgB = Me.GridFormaLinha.Rows(0).Cells(4).Value.ToString()
                    Lpedidos(QuantLinhaVidros).MrgE = Me.GridFormaLinha.Rows(0).Cells(5).Value.ToString()
                    Lpedidos(QuantLinhaVidros).MrgD = Me.GridFormaLinha.Rows(0).Cells(6).Value.ToString()
                    Lpedidos(QuantLinhaVidros).Diametro = Me.GridFormaLinha.Rows(0).Cells(7).Value.ToString()
                    Lpedidos(QuantLinhaVidros).Raio = Me.GridFormaLinha.Rows(0).Cells(8).Value.ToString()
                    Lpedidos(QuantLinhaVidros).AlturaEsq = Me.GridFormaLinha.Rows(0).Cells(10).Value.ToString()
                    Lpedidos(QuantLinhaVidros).AlturaDir = Me.GridFormaLinha.Rows(0).Cells(11).Value.ToString()
                    Lpedidos(QuantLinhaVidros).Base = Me.GridFormaLinha.Rows(0).Cells(12).Value.ToString()
                    Lpedidos(QuantLinhaVidros).AnguloEntrada = Me.GridFormaLinha.Rows(0).Cells(13).Value.ToString()
                    Lpedidos(QuantLinhaVidros).AnguloSaida = Me.GridFormaLinha.Rows(0).Cells(14).Value.ToString()
                    Lpedidos(QuantLinhaVidros).TipoMolde = Me.GridFormaLinha.Rows(0).Cells(2).Value.ToString()
                    'NOVO 22/03/2012
                    Lpedidos(QuantLinhaVidros).Altura = Me.GridFormaLinha.Rows(0).Cells(9).Value.ToString()
                    'FIM

                    QuantLinhaVidros = QuantLinhaVidros + 1

                Next
            End If


            ' TotalVidros ends as the total number of units across all lot lines.
            TotalVidros += Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_QuantVD").Value

            ' This loop runs for both kinds of line and has its own counter. After every row, that
            ' counter equals QuantLinhaVidros.
            For j = 0 To (Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_QuantVD").Value - 1)
                inf_vidros(QuantLinhaVidros_Grid2).CodOP = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_OP").Value.ToString
                inf_vidros(QuantLinhaVidros_Grid2).CodLinha = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_Cod_Linha").Value.ToString()
                inf_vidros(QuantLinhaVidros_Grid2).CodForma = Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_CodForma").Value
                ' A line without a template gets 0. Otherwise the template just loaded into
                ' GridFormaLinha is read, with 0 when the grid has no row or cell to read.
                Try
                    If Me.LOTES_LNDataGridView.Rows(i).Cells("Lotes_LN_CodForma").Value = 0 Then
                        inf_vidros(QuantLinhaVidros_Grid2).codMolde = 0
                    Else
                        ' GridFormaLinha is still bound to the template loaded for this same row
                        ' in the branch above, so cell 2 here matches the TipoMolde just stored in
                        ' Lpedidos.
                        inf_vidros(QuantLinhaVidros_Grid2).codMolde = Me.GridFormaLinha.Rows(0).Cells(2).Value.ToString()
                    End If
                Catch
                    inf_vidros(QuantLinhaVidros_Grid2).codMolde = 0
                End Try


                QuantLinhaVidros_Grid2 = QuantLinhaVidros_Grid2 + 1

            Next
        Next


        ' Unbinds the grid and builds a fixed 14-column layout. These positions differ from the
        ' query's: AlturaEsq is cell 9 here, not 10. Altura has no column, and Descricao (cell 1)
        ' is left empty.
        Me.GridFormaLinha.DataSource = Nothing
        Me.GridFormaLinha.Columns.Clear()
        Me.GridFormaLinha.Columns.Add("Codigo_Auto", "Codigo_Auto")
        Me.GridFormaLinha.Columns.Add("Descricao", "Descricao")
        Me.GridFormaLinha.Columns.Add("TipoMolde", "TipoMolde")
        Me.GridFormaLinha.Columns.Add("MrgT", "MrgT")
        Me.GridFormaLinha.Columns.Add("MrgB", "MrgB")
        Me.GridFormaLinha.Columns.Add("MrgE", "MrgE")
        Me.GridFormaLinha.Columns.Add("MrgD", "MrgD")
        Me.GridFormaLinha.Columns.Add("Diametro", "Diametro")
        Me.GridFormaLinha.Columns.Add("Raio", "Raio")
        Me.GridFormaLinha.Columns.Add("AlturaEsq", "AlturaEsq")
        Me.GridFormaLinha.Columns.Add("AlturaDir", "AlturaDir")
        Me.GridFormaLinha.Columns.Add("Base", "Base")
        Me.GridFormaLinha.Columns.Add("AnguloEntrada", "AnguloEntrada")
        Me.GridFormaLinha.Columns.Add("AnguloSaida", "AnguloSaida")

        ' The leading blank row puts unit i at row i+1, which is why every write below uses i + 1.
        Me.GridFormaLinha.Rows.Add()

        For i = 0 To QuantLinhaVidros - 1
            Me.GridFormaLinha.Rows.Add()
            Me.GridFormaLinha.Rows(i + 1).Cells(0).Value = Lpedidos(i).Linha
            Me.GridFormaLinha.Rows(i + 1).Cells(2).Value = Lpedidos(i).TipoMolde
            Me.GridFormaLinha.Rows(i + 1).Cells(3).Value = Lpedidos(i).MrgT
            Me.GridFormaLinha.Rows(i + 1).Cells(4).Value = Lpedidos(i).MrgB
            Me.GridFormaLinha.Rows(i + 1).Cells(5).Value = Lpedidos(i).MrgE
            Me.GridFormaLinha.Rows(i + 1).Cells(6).Value = Lpedidos(i).MrgD
            Me.GridFormaLinha.Rows(i + 1).Cells(7).Value = Lpedidos(i).Diametro
            Me.GridFormaLinha.Rows(i + 1).Cells(8).Value = Lpedidos(i).Raio
            Me.GridFormaLinha.Rows(i + 1).Cells(9).Value = Lpedidos(i).AlturaEsq
            Me.GridFormaLinha.Rows(i + 1).Cells(10).Value = Lpedidos(i).AlturaDir
            Me.GridFormaLinha.Rows(i + 1).Cells(11).Value = Lpedidos(i).Base
            Me.GridFormaLinha.Rows(i + 1).Cells(12).Value = Lpedidos(i).AnguloEntrada
            Me.GridFormaLinha.Rows(i + 1).Cells(13).Value = Lpedidos(i).AnguloSaida
        Next

    End Sub

    ''' <summary>
    ''' Builds a key of the form "number/line" from a production order code and a line code. It then
    ''' counts one unit under that key in LinhasVidros, reusing an existing slot or claiming the
    ''' first free "Novo" slot.
    ''' </summary>
    Private Sub InserirInfoLinhaLote(ByVal Vidro As String, ByVal Linha As String)
        Dim vid, LinhaVidro As String

        Dim linha_sep As Long
        Dim pontos_encontra, v1 As Integer
        Dim vid1 As String
        Dim caracteres_vid As Char()
        '===========================================================================================================

        vid = Vidro
        ' InStr is 1-based and returns 0 when the text is absent. That is why the result is used
        ' directly as a Substring start, meaning the character after the match, and minus 1 as a
        ' length.
        linha_sep = InStr(vid, "/")
        LinhaVidro = ""
        pontos_encontra = 0
        v1 = 0
        vid1 = ""
        If linha_sep > 0 Then

            LinhaVidro = Linha
            pontos_encontra = InStr(vid, "/")
            v1 = InStr(vid, " ")
            vid1 = vid.Substring(0, v1 - 1)
            ' With a "/" present, the key's first part is all the text after the first "/".
            vid = vid.Substring(pontos_encontra, vid.Length - pontos_encontra)

        Else

            LinhaVidro = Linha
            ' Without a "/", the text between the first and second "-" is taken. For example,
            ' "OP-00123-A" becomes "00123-A" after the first cut, then "00123", and then "123"
            ' once leading zeros are stripped. With line "4" the key is "123/4". If there is no
            ' second "-", everything after the first one is kept unchanged.
            pontos_encontra = InStr(vid, "-")

            vid1 = vid.Substring(0, pontos_encontra - 1)
            vid = vid.Substring(pontos_encontra, vid.Length - pontos_encontra)
            pontos_encontra = InStr(vid, "-")
            If pontos_encontra > 0 Then
                vid = vid.Substring(0, pontos_encontra - 1)
                caracteres_vid = vid.ToCharArray()
                ' Removes one leading "0" per pass, rebuilding vid each time so the next test sees
                ' the shortened text.
                While caracteres_vid(0) = "0"
                    caracteres_vid = vid.Remove(0, 1)
                    vid = New String(caracteres_vid)
                End While
            End If
        End If

        ' Units from the same order number and line share one key, so repeated calls for them land
        ' in the same slot.
        Dim Novo_vidro As String = vid.ToString & "/" & LinhaVidro.ToString
        ' An existing key is incremented first, so a key is never stored twice. If neither loop
        ' finds a match or a free slot, the unit is not recorded.
        For a As Integer = 0 To LinhasVidros.Length - 1
            If LinhasVidros(a).Vidro = Novo_vidro Then
                LinhasVidros(a).Actual = LinhasVidros(a).Actual + 1
                LinhasVidros(a).Total = LinhasVidros(a).Total + 1
                Exit Sub
            End If
        Next

        ' Free slots are taken in array order, so keys appear in LinhasVidros in the order they
        ' are first seen.
        For a As Integer = 0 To LinhasVidros.Length - 1
            If LinhasVidros(a).Vidro = "Novo" Then
                LinhasVidros(a).Vidro = Novo_vidro
                LinhasVidros(a).Actual = LinhasVidros(a).Actual + 1
                LinhasVidros(a).Total = LinhasVidros(a).Total + 1

                Exit Sub
            End If
        Next
    End Sub

End Class
