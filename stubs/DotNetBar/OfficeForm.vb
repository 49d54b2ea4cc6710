' Stand-in for the outside control library's OfficeForm: the project's forms inherit it and use only
' what a plain Form offers.
Namespace DevComponents.DotNetBar

    Public Class OfficeForm
        Inherits Form
    End Class

End Namespace
