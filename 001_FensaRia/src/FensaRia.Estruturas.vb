' Declares the plain record structures nested in FensaRia that its public arrays and export
' routines hold: order lines with margins and shape dimensions, sheet descriptions, per-piece CNC
' coordinates, and variable/measure pairs parsed from a CNC string. Each field declared with Dim
' inside a Structure is public, so callers fill the fields directly. Nothing here validates a
' value or sets a default, so an unset field keeps its type's zero or Nothing.
Partial Public Class FensaRia

#Region "Ficheiro Pedidos Draw MI Linha"
    Public Structure InfoVidros
        Dim CodOP As String
        Dim CodLinha As String
        Dim CodForma As String
        Dim codMolde As String
    End Structure
#End Region

#Region "Ficheiro N.DAT"

    ''' <summary>
    ''' Backs the File_Linhas_Dat array declared in FensaRia.vb; every field is an Integer, so any
    ''' fractional coordinate must be converted before it is stored here.
    ''' </summary>
    Public Structure Exportar_File_Linhas_Dat

        Dim P_X As Integer
        Dim P_Y As Integer
        Dim P_Molde As Integer
        Dim P2 As Integer
        Dim P3 As Integer
        Dim P4 As Integer

    End Structure

    ''' <summary>
    ''' E_Rotated is the only Long field; the other six are Integers, so copying a value between
    ''' E_Rotated and an Integer field needs a narrowing conversion.
    ''' </summary>
    Public Structure Piece2
        Dim E_TopX As Integer
        Dim E_TopY As Integer
        Dim E_BottomX As Integer
        Dim E_BottomY As Integer
        Dim E_DemandIndex As Integer
        Dim E_ExternalIndex As Integer
        Dim E_Rotated As Long
    End Structure

    Public Structure Exportar_File_N_Dat

        Dim N1 As Double
        Dim N2 As Double
        Dim N3 As Double
        Dim N4 As Double
        Dim N5 As Double
        Dim Altura As Double
        Dim Largura As Double
        Dim Tipo_Molde As Double

    End Structure

#End Region

#Region "Obter Pedidos para gerar o ficheiro RFF"

    'Cuidado esta estrutura tem de ser igual à que está no menu Optimizador Form1 Modulo 1
    Public Structure Pedidos
        ''' <summary>
        ''' Codes are kept as text while the sizes, margins, angles and quantity are Integers, so
        ''' any fractional measure is lost before it reaches this record.
        ''' </summary>
        Dim Cod_OP As String
        Dim Cod_Linha As String
        Dim Med_X As Integer
        Dim Med_Y As Integer
        Dim Quantidade As Integer
        Dim CodForma As String
        Dim Linha As String
        Dim MrgT As Integer
        Dim MrgB As Integer
        Dim MrgE As Integer
        Dim MrgD As Integer
        Dim Raio As Integer
        Dim Diametro As Integer
        Dim AnguloEntrada As Integer
        Dim AnguloSaida As Integer
        Dim AlturaEsq As Integer
        Dim AlturaDir As Integer
        Dim Base As Integer
        Dim Altura As Integer
        Dim TipoMolde As String
        Dim CodVidro As Integer ' nomolde
    End Structure

#End Region

#Region "Criar Chapas"
    Public Structure InfoChapa
        Dim CodChapa As String
        Dim MedX As Integer
        Dim MedY As Integer
        Dim TarjaX As Integer
        Dim TarjaY As Integer
        Dim Espessura As Integer
        Dim Descricao As String
        Dim LowE As Integer
    End Structure
#End Region

    ''' <summary>
    ''' One record per piece on a sheet in File_Struct: Chapa and Peca identify sheet and piece, and
    ''' the cnc fields hold integer top and bottom corners.
    ''' </summary>
    Public Structure Struct_CNC
        Dim Chapa As Integer
        Dim Peca As Integer
        Dim cncTX As Integer
        Dim cncTY As Integer
        Dim cncBX As Integer
        Dim cncBY As Integer
        Dim cncThickness As Integer
        Dim cncLevel As Integer
        Dim cncType As Integer
        Dim rep_Index As Integer
        Dim rep_ID As Integer
    End Structure

    ''' <summary>
    ''' Holds one token of a parsed CNC string, either a variable letter in Var or a measure in
    ''' medida; the parsers in FensaRia.vb write a letter and the measure after it into the same
    ''' index of CNC_Dados.
    ''' </summary>
    Public Structure Estrutura_Cnc
        Dim Var As String
        Dim medida As String
        Dim P_Molde As String
    End Structure

    ''' <summary>
    ''' Same layout as Estrutura_Cnc: the Bottero parser stores the decimal measure, already
    ''' multiplied by 10, here while CNC_Dados gets its hexadecimal text.
    ''' </summary>
    Public Structure Estrutura_Cnc2
        Dim Var As String
        Dim medida As String
        Dim P_Molde As String
    End Structure

    ''' <summary>
    ''' Every margin, dimension and angle is kept as a String, unlike the Integer fields of Pedidos,
    ''' so numeric use needs an explicit conversion.
    ''' </summary>
    Public Structure FormaLinha
        Dim Codigo_Auto As String
        Dim Descricao As String
        Dim CodForma As String
        Dim MrgTop As String
        Dim MrgBot As String
        Dim MrgEsq As String
        Dim MrgDir As String
        Dim Diametro As String
        Dim Raio As String
        Dim Altura As String
        Dim AltEsq As String
        Dim AltDir As String
        Dim Base As String
        Dim AnguloEnt As String
        Dim AnguloSai As String
        Dim Flecha As String
    End Structure


End Class
