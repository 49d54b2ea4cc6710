Imports System.Data.SqlClient
Imports DevComponents.DotNetBar

''' <summary>
''' Functions shared by the forms: the foot pedal on the parallel port and the product's offcut
''' settings (PRODUTOS Desperdicio, Desperdicio_X, Desperdicio_Y).
''' </summary>
Module Funcoes_Partilhadas

    ' Reads a byte from an I/O port through the parallel-port driver.
    Public Declare Function Inp32 Lib "inpout32.dll" (ByVal PortAddress As Short) As Short

    ''' <summary>
    ''' Reads the LPT1 status port (&amp;H379). The pedal pulls pin 10 (status bit 6) to 0 while it
    ''' is pressed.
    ''' </summary>
    Public Function Pedal_Premido() As Boolean
        Return (Inp32(&H379S) And &H40) = 0
    End Function

    ''' <summary>
    ''' True when the product's offcuts go back into stock (PRODUTOS Desperdicio). An error reads as
    ''' False, after the warning.
    ''' </summary>
    Public Function Verifica_Guarda_Retalhos(ByVal TVidro As String) As Boolean
        Dim Guarda As Boolean = False
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT top(1) DESPERDICIO FROM PRODUTOS WHERE CODIGO = @Codigo"
                .Parameters.AddWithValue("@Codigo", TVidro)
                .Connection = MyConnection
            End With

            MyConnection.Open()
            Guarda = SQLCMD.ExecuteScalar

        Catch ex As Exception
            MessageBoxEx.Show("Erro ao verificar reintrodução automática de stock deste tipo de vidro!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Guarda = False
        Finally
            MyConnection.Close()
        End Try

        Return Guarda
    End Function

    ''' <summary>
    ''' The smallest offcut width kept for the product (PRODUTOS Desperdicio_X); 6000 after the
    ''' warning when it can't be read.
    ''' </summary>
    Public Function Verifica_Largura_Min_Retalhos(ByVal TVidro As String) As Integer
        Dim Mylargmin As Integer = 6000
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT top(1) DESPERDICIO_X FROM PRODUTOS WHERE CODIGO = @Codigo"
                .Parameters.AddWithValue("@Codigo", TVidro)
                .Connection = MyConnection
            End With

            MyConnection.Open()
            Mylargmin = SQLCMD.ExecuteScalar

        Catch ex As Exception
            MessageBoxEx.Show("Erro ao verificar largura minima reintrodução automática de stock!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            MyConnection.Close()
        End Try

        Return Mylargmin
    End Function

    ''' <summary>
    ''' The smallest offcut height kept for the product (PRODUTOS Desperdicio_Y); 6000 after the
    ''' warning when it can't be read.
    ''' </summary>
    Public Function Verifica_Altura_Min_Retalhos(ByVal TVidro As String) As Integer
        Dim MyAltmin As Integer = 6000
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT top(1) DESPERDICIO_Y FROM PRODUTOS WHERE CODIGO = @Codigo"
                .Parameters.AddWithValue("@Codigo", TVidro)
                .Connection = MyConnection
            End With

            MyConnection.Open()
            MyAltmin = SQLCMD.ExecuteScalar

        Catch ex As Exception
            MessageBoxEx.Show("Erro ao verificar altura minima reintrodução automática de stock!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            MyConnection.Close()
        End Try

        Return MyAltmin
    End Function

End Module
