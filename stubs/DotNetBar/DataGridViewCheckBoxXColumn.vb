' Stand-in for the outside control library's DataGridViewCheckBoxXColumn: a check box column with the
' Checked, CheckState and CheckValue the designer sets. Checked and CheckState describe the column's
' state and follow each other; CheckValue is the value that goes with that state. Its cells take a
' number as the tick it stands for (1 ticked, 0 not), as the program fills them.
Namespace DevComponents.DotNetBar.Controls

    Public Class DataGridViewCheckBoxXColumn
        Inherits DataGridViewCheckBoxColumn

        Private _checkState As CheckState = CheckState.Unchecked
        Private _checkValue As Object

        Public Sub New()
            CellTemplate = New DataGridViewCheckBoxXCell
        End Sub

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

    ' Mono's check box cell draws and toggles only a Boolean or a CheckState, so a number is kept as
    ' the Boolean it stands for.
    Public Class DataGridViewCheckBoxXCell
        Inherits DataGridViewCheckBoxCell

        Protected Overrides Function SetValue(ByVal rowIndex As Integer, ByVal value As Object) As Boolean
            Dim Tipo As TypeCode = Convert.GetTypeCode(value)
            If Tipo >= TypeCode.SByte AndAlso Tipo <= TypeCode.Decimal AndAlso Not TypeOf value Is [Enum] Then value = Convert.ToBoolean(value)
            Return MyBase.SetValue(rowIndex, value)
        End Function

    End Class

End Namespace
