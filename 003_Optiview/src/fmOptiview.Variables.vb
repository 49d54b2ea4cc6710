' Holds the constructor and the form-level state of the fmOptiview partial class: drawing fonts
' and pens, page margins, sheet and cut counters, and fixed-size arrays of lot lines, orders,
' pieces and export records. The constructor stores the lot code before the designer builds the
' controls.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports FensaRia.FensaRia
Imports Microsoft.Reporting.WinForms

Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    Public Sub New(Optional ByVal CodLote As String = "")
        ' CodeLoteV is set before InitializeComponent, so designer code already sees it; calling
        ' without an argument leaves it an empty string.
        CodeLoteV = CodLote
        InitializeComponent()
    End Sub

#Region "puclic Variables"
    Dim Current_X As Integer = 0
    Dim Previous_X As Integer = 0
    Dim X_em_X_Passa_Chapa As Boolean = False
    ''' <summary>
    ''' Refers to the shared system black pen rather than creating a new one.
    ''' </summary>
    Dim myPen As Pen = Pens.Black
    ''' <summary>
    ''' VB array bounds are upper indices, so Pieces(1) holds two elements and linhas(500) holds
    ''' 501.
    ''' </summary>
    Dim Pieces(1) As FensaRia.Piece
    Dim BladeWidth As Integer = 0
    Dim OptimLevel As Integer = 50
    Dim RandSeed As Integer = 1
    Dim curentSheet As Integer = 0
    Dim hasImaginaryX As Boolean = False

    Dim RendimentoGlobal As Double = 0
    Public F As New Font("Arial", 7, FontStyle.Regular)
    Public FMedidas As New Font("Arial", 6, FontStyle.Regular)
    Public linhas(500) As Principal.Linhas_Lote
    Dim Chapa_Actual As Integer = 0
    Dim Chapa_Espessura As Integer = 0
    Dim Chapa_Altura As Integer = 0
    Dim Chapa_Largura As Integer = 0
    Dim Chapa_CodChapa As String = String.Empty
    Dim form_load As Boolean = True
    ''' <summary>
    ''' Gives 10001 slots; writing past index 10000 raises IndexOutOfRangeException.
    ''' </summary>
    Public Lpedidos(10000) As FensaRia.FensaRia.Pedidos
    Dim File_N_Dat(500) As FensaRia.FensaRia.Exportar_File_N_Dat
    Dim File_Linhas_Dat(500) As FensaRia.FensaRia.Exportar_File_Linhas_Dat
    Dim File_Struct(1000) As FensaRia.FensaRia.Struct_CNC
    Dim Corte_Actual As Integer = 0


    Dim PosVidroFont As New Font("Arial", 7, FontStyle.Regular)
    ''' <summary>
    ''' If this family is not installed, the Font constructor substitutes a default family instead
    ''' of failing.
    ''' </summary>
    Dim HeadFont As New Font("BankGothic Md BT", 18, FontStyle.Bold)
    Dim SubTitleFont As New Font("BankGothic Md BT", 14, FontStyle.Regular)
    Dim TitleFont As New Font("Arial", 11, FontStyle.Regular)
    Dim Titulo As New Font("Arial", 11, FontStyle.Bold)
    Dim NVidroFont As New Font("Arial", 10, FontStyle.Regular)
    Dim TabelaVidrosFont As New Font("Arial", 8, FontStyle.Regular)
    Dim TabelaTitleFont As New Font("BankGothic Md BT", 11, FontStyle.Regular)

    ''' <summary>
    ''' Width 0 draws a one-pixel line regardless of the Graphics transform scale.
    ''' </summary>
    Dim MyPenBlue As New Pen(Color.Blue, 0)
    Dim MyPenRed As New Pen(Color.Red, 0)
    Dim MyPenBlack As New Pen(Color.Black, 0)

    Dim inf_chapa(500) As InfoChapa
    Dim inf_vidros(10000) As InfoVidros

    Dim MrgX As Integer = 25
    Dim MrgY As Integer = 100

    Dim CNC_Dados(500) As FensaRia.FensaRia.Estrutura_Cnc
    Dim DadosPiece2(500) As FensaRia.FensaRia.Piece2
    Dim CNC_Dados_Numeric(500) As Estrutura_Cnc2

    Dim LinhasVidros(1) As Total_Vidros

    Dim InfoLinhasVidros(1) As InfoTotal_Vidros

#End Region

End Class
