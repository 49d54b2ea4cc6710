' Stand-in for the outside control library's MessageBoxEx: Show(text, caption, buttons, icon) as the
' project calls it, shown as a standard message box.
Namespace DevComponents.DotNetBar

    Public NotInheritable Class MessageBoxEx

        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

    End Class

End Namespace
