' Stand-in for the outside control library's LabelX: a plain Label.
Namespace DevComponents.DotNetBar

    Public Class LabelX
        Inherits Label
    End Class

End Namespace
