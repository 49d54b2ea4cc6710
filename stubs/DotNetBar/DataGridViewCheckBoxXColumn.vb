' Stand-in for the outside control library's DataGridViewCheckBoxXColumn: a check box column with the
' Checked, CheckState and CheckValue the designer sets. Checked and CheckState describe the column's
' state and follow each other; CheckValue is the value that goes with that state.
Namespace DevComponents.DotNetBar.Controls

    Public Class DataGridViewCheckBoxXColumn
        Inherits DataGridViewCheckBoxColumn

        Private _checkState As CheckState = CheckState.Unchecked
        Private _checkValue As Object

        Public Property Checked() As Boolean
            Get
                Return _checkState <> CheckState.Unchecked
            End Get
            Set(ByVal value As Boolean)
                If value Then
                    If _checkState = CheckState.Unchecked Then _checkState = CheckState.Checked
                Else
                    _checkState = CheckState.Unchecked
                End If
            End Set
        End Property

        Public Property CheckState() As CheckState
            Get
                Return _checkState
            End Get
            Set(ByVal value As CheckState)
                _checkState = value
            End Set
        End Property

        Public Property CheckValue() As Object
            Get
                Return _checkValue
            End Get
            Set(ByVal value As Object)
                _checkValue = value
            End Set
        End Property

        Public Overrides Function Clone() As Object
            Dim c As DataGridViewCheckBoxXColumn = CType(MyBase.Clone(), DataGridViewCheckBoxXColumn)
            c._checkState = _checkState
            c._checkValue = _checkValue
            Return c
        End Function

    End Class

End Namespace
