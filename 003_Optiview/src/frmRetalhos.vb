''' <summary>
''' Offcuts of a cut lot that go back into stock: each row ticked R enters 'Armazém Retalhos' as an
''' offcut, each row ticked C enters 'Armazém Chapa' as a sheet, one unit per row.
''' </summary>
Public Class frmRetalhos

    Dim PRODUTOSTableAdapter As New BrirobexDatasetTableAdapters.PRODUTOSTableAdapter
    Dim Produto As New BrirobexDataset.PRODUTOSDataTable
    Dim Stock As New BrirobexDataset.PRODUTOSDataTable

    Private Sub btnGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGravar.Click
        PRODUTOSTableAdapter.FillByCodigo(Produto, LabelX2.Text)

        For Each Linha As DataGridViewRow In DGridRetalhos.Rows
            If CBool(Linha.Cells("Retalho").Value) Then Entra_Stock("Armazém Retalhos", Linha.Cells("Largura").Value, Linha.Cells("Altura").Value)
            If CBool(Linha.Cells("SChapa").Value) Then Entra_Stock("Armazém Chapa", Linha.Cells("Largura").Value, Linha.Cells("Altura").Value)
        Next

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' One more unit on the product's row of that warehouse and size, or a new row copied from the
    ''' product's row with one unit.
    ''' </summary>
    Private Sub Entra_Stock(ByVal Armazem As String, ByVal Largura As Double, ByVal Altura As Double)
        ' The query gives the rows up to that size; the unit goes on the one of that very size.
        PRODUTOSTableAdapter.FillByProdLoteMedidas(Stock, LabelX2.Text, Armazem, Largura, Altura)
        Dim Linha As BrirobexDataset.PRODUTOSRow = Stock.FirstOrDefault(Function(p) p.Med_X = Largura And p.Med_Y = Altura)

        If Linha IsNot Nothing Then
            Linha.Existencias = Linha.Existencias + 1
            Linha.Existen_Dispon = Linha.Existen_Dispon + 1
        Else
            Dim Valores() As Object = Produto(0).ItemArray
            ' Nothing lets the new row take its own key.
            Valores(Stock.Cod_AutoColumn.Ordinal) = Nothing
            Dim Novo As BrirobexDataset.PRODUTOSRow = Stock.NewPRODUTOSRow
            Novo.ItemArray = Valores
            Novo.Armazem = Armazem
            Novo.Med_X = Largura
            Novo.Med_Y = Altura
            Novo.Existencias = 1
            Novo.Existen_Dispon = 1
            Stock.AddPRODUTOSRow(Novo)
        End If

        PRODUTOSTableAdapter.Adapter.Update(Stock)
    End Sub

End Class
