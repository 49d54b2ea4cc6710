''' <summary>
''' Holds a rectangle as two corner points, stored in public fields that callers can also read
''' through the matching getters.
''' </summary>
Public Class Waste
    Public TopX As Integer
    Public TopY As Integer
    Public BottomX As Integer
    Public BottomY As Integer

    Sub New()
    End Sub
    Sub New(ByVal tx As Integer, ByVal ty As Integer, ByVal bx As Integer, ByVal by As Integer)
        Me.TopX = tx
        Me.TopY = ty
        Me.BottomX = bx
        Me.BottomY = by
    End Sub
    Public Function getTx() As Integer
        Return TopX
    End Function
    Public Function getTy() As Integer
        Return TopY
    End Function
    Public Function getBx() As Integer
        Return BottomX
    End Function
    Public Function getBy() As Integer
        Return BottomY
    End Function
End Class
''' <summary>
''' Holds a rectangle by two corner points, plus the demand index and external index given at
''' construction, with no setters, so the values are fixed once built.
''' </summary>
Public Class Piece
    Private TopX As Integer
    Private TopY As Integer
    Private BottomX As Integer
    Private BottomY As Integer
    Private DemandIndex As Integer
    Private ExternalIndex As Integer

    Sub New()
    End Sub
    Sub New(ByVal tx As Integer, ByVal ty As Integer, ByVal bx As Integer, ByVal by As Integer, ByVal demandID As Integer, ByVal externalID As Integer)
        Me.TopX = tx
        Me.TopY = ty
        Me.BottomX = bx
        Me.BottomY = by
        Me.DemandIndex = demandID
        Me.ExternalIndex = externalID
    End Sub
    ''' <summary>
    ''' Uses the absolute difference so the result does not depend on which corner is stored as top
    ''' or bottom: corners (10,5) and (2,20) give getL 8 and getW 15.
    ''' </summary>
    Public Function getL() As Integer
        Return Math.Abs(TopX - BottomX)
    End Function
    Public Function getW() As Integer
        Return Math.Abs(TopY - BottomY)
    End Function
    Public Function getTx() As Integer
        Return TopX
    End Function
    Public Function getTy() As Integer
        Return TopY
    End Function
    Public Function getBx() As Integer
        Return BottomX
    End Function
    Public Function getBy() As Integer
        Return BottomY
    End Function
    Public Function getDemandID() As Integer
        Return DemandIndex
    End Function
    Public Function getExternalID() As Integer
        Return ExternalIndex
    End Function
End Class
''' <summary>
''' Holds a cut as a segment between two points, plus its thickness; the segment's direction is
''' inferred from which coordinates match.
''' </summary>
Public Class Cut
    Private TopX As Integer
    Private TopY As Integer
    Private BottomX As Integer
    Private BottomY As Integer
    Private Thickness As Integer

    Sub New()
    End Sub
    Sub New(ByVal tx As Integer, ByVal ty As Integer, ByVal bx As Integer, ByVal by As Integer, ByVal thick As Integer)
        Me.TopX = tx
        Me.TopY = ty
        Me.BottomX = bx
        Me.BottomY = by
        Me.Thickness = thick
    End Sub
    ''' <summary>
    ''' Only the X coordinates are compared, so a zero-length cut whose points coincide counts as
    ''' both vertical and horizontal.
    ''' </summary>
    Public Function isVertical() As Boolean
        If Me.TopX = Me.BottomX Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function isHorizontal() As Boolean
        If Me.TopY = Me.BottomY Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function getTx() As Integer
        Return TopX
    End Function
    Public Function getTy() As Integer
        Return TopY
    End Function
    Public Function getBx() As Integer
        Return BottomX
    End Function
    Public Function getBy() As Integer
        Return BottomY
    End Function
    Public Function getThickness() As Integer
        Return Thickness
    End Function
End Class
''' <summary>
''' Holds one sheet's result: its size, covered surface, CNC text and three fixed arrays of cuts,
''' used pieces and wastes, each with its own count.
''' </summary>
Public Class SheetInfo
    Private lngSheetIndex As Long
    Private length As Integer
    Private width As Integer
    Private dblCoveredSurface As Double
    Private intNoCuttings As Integer
    ''' <summary>
    ''' Each of the three arrays is declared with upper bound 300, so it always has 301 slots,
    ''' indices 0 to 300.
    ''' </summary>
    Private Cuttings(300) As Cut
    Private intNoPieces As Integer
    Private UsedDemands(300) As Piece
    Private intNoWastes As Integer
    Private Wastes(300) As Waste
    Private cnc As String
    Private EsbX As Integer
    Private EsbY As Integer

    ''' <summary>
    ''' Leaves all three arrays allocated but with every slot Nothing, and all counts at zero.
    ''' </summary>
    Sub New()
    End Sub
    ''' <summary>
    ''' Each count is stored exactly as given and is not checked against the array passed with it.
    ''' </summary>
    Sub New(ByVal SheetIndex As Long, ByVal len As Integer, ByVal wid As Integer, ByVal surf_covered As Double, ByVal NoCuttings As Integer, ByVal Cuts() As Cut, ByVal NoPieces As Integer, ByVal Used() As Piece, ByVal NoWastes As Integer, ByVal Waste() As Waste, ByVal s_cnc As String, ByVal EsX As Integer, ByVal EsY As Integer)
        Me.length = len
        Me.width = wid
        Me.lngSheetIndex = SheetIndex
        Me.dblCoveredSurface = surf_covered
        Me.intNoCuttings = NoCuttings
        ' Array.Copy copies object references, so this sheet shares the same Cut, Piece and Waste
        ' objects as the caller. A source array longer than 301 elements makes Array.Copy throw,
        ' and a Nothing array fails on its Length. Slots beyond the source length stay Nothing.
        Array.Copy(Cuts, Me.Cuttings, Cuts.Length)
        Me.intNoPieces = NoPieces
        Array.Copy(Used, Me.UsedDemands, Used.Length)
        Me.intNoWastes = NoWastes
        Array.Copy(Waste, Me.Wastes, Waste.Length)
        Me.cnc = s_cnc
        Me.EsbX = EsX
        Me.EsbY = EsY
    End Sub
    Function getEsbX() As Integer
        Return Me.EsbX
    End Function
    Function getEsbY() As Integer
        Return Me.EsbY
    End Function
    Function getLength() As Integer
        Return length
    End Function
    Function getWidth() As Integer
        Return width
    End Function

    Public Function getSheetIndex() As Long
        Return lngSheetIndex
    End Function
    Public Function getCNC() As String
        Return cnc
    End Function
    Public Function getCoveredSurface() As Double
        Return dblCoveredSurface
    End Function
    Public Function getNoCuttings() As Integer
        Return intNoCuttings
    End Function
    ''' <summary>
    ''' Indexes the 301-slot array directly, so any index from 0 to 300 is valid even past
    ''' getNoCuttings and may return Nothing; outside that range an IndexOutOfRangeException is
    ''' thrown. The same holds for getUsed and getWaste.
    ''' </summary>
    Public Function getCut(ByVal i As Integer) As Cut
        Return Cuttings(i)
    End Function
    Public Function getNoPieces() As Integer
        Return intNoPieces
    End Function
    Public Function getUsed(ByVal i As Integer) As Piece
        Return UsedDemands(i)
    End Function
    Public Function getNoWastes() As Integer
        Return intNoWastes
    End Function
    Public Function getWaste(ByVal i As Integer) As Waste
        Return Wastes(i)
    End Function
End Class
