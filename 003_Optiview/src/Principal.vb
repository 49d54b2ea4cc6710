''' <summary>
''' The program's main window: lists the lots that are optimised and not yet cut, and opens the
''' cutting plan of the chosen lot, the production order confirmations and the settings.
''' </summary>
Public Class Principal

    ''' <summary>
    ''' One line of a lot (LOTES_LN), as fmOptiview keeps them.
    ''' </summary>
    Public Structure Linhas_Lote
        Dim Cod_Auto As Integer
        Dim Cod_Lote As Integer
        Dim Cod_OP As String
        Dim Cod_Linha As String
        Dim Med_X As Decimal
        Dim Med_Y As Decimal
        Dim Quantidade As Integer
        Dim CodForma As String
        Dim Quant_Seguranca As Integer
    End Structure

    Private Sub Principal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Carrega_Lotes()
    End Sub

    ''' <summary>
    ''' Reloads the lots that are optimised and not cut.
    ''' </summary>
    Private Sub Carrega_Lotes()
        Me.LOTES_CBTableAdapter.FillByOptimizadoNaoCortado(Me.BrirobexDataset.LOTES_CB)
    End Sub

    Private Sub btnAbrirLote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrirLote.Click
        If LOTES_CBBindingSource.Current Is Nothing Then Exit Sub
        Dim Lote As BrirobexDataset.LOTES_CBRow = CType(CType(LOTES_CBBindingSource.Current, DataRowView).Row, BrirobexDataset.LOTES_CBRow)
        Dim Optiview As New fmOptiview(CStr(Lote.Cod_Lote))
        ' A lot that is marked cut leaves the list when its form closes.
        AddHandler Optiview.FormClosed, AddressOf fmOptiview_FormClosed
        Optiview.Show()
    End Sub

    Private Sub fmOptiview_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Carrega_Lotes()
    End Sub

    Private Sub btnOrdensAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrdensAuto.Click
        Dim Ordens As New ConfAtOrders("Auto")
        Ordens.Show()
    End Sub

    Private Sub btnOrdensManuais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrdensManuais.Click
        Dim Ordens As New ConfAtOrders("Manual")
        Ordens.Show()
    End Sub

    Private Sub btnConfiguracoes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfiguracoes.Click
        Dim Config As New Configuracoes
        Config.ShowDialog(Me)
    End Sub

End Class
