Public Class PrincipalTests

    <Fact>
    Public Sub Start_ListsLotsOptimisedAndNotCut()
        Using db As New StandIn("Lote.sql")
            UiThread.Run(Sub()
                             Dim Janela As New Optiview.Principal
                             Janela.Show()
                             Dim Lotes = Janela.LOTES_CBDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("Lotes_Cod_Lote").Value)).ToList()
                             Janela.Close()
                             ' A failed assertion here is caught on the UI thread and thrown again
                             ' on the test thread by UiThread.Run.
                             Assert.Equal({1}, Lotes)
                         End Sub)
        End Using
    End Sub

End Class
