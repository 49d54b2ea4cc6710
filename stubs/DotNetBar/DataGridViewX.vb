' Stand-in for the outside control library's DataGridViewX: the project sets only DataGridView
' properties on it.
Namespace DevComponents.DotNetBar.Controls

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

End Namespace
