' Renders one optimised glass sheet into an off-screen bitmap and overlays text labels as child
' controls on the form. Draw first chains several grouping helpers that turn the sheet's placed
' pieces into nested collections keyed by order, height and width. It then removes the labels left
' by the previous call and paints the sheet outline, each piece, any per-piece marks and shape
' outlines, the wastes and the cut lines. Last, it adds a rotating label per group and hands the
' bitmap to Mostra_Imagem. State is shared through form-level fields such as Lpedidos,
' InfoLinhasVidros, CNC_Dados, File_Linhas_Dat, tx/ty/bx/by and text_size.
Imports System.Collections.ObjectModel
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports FensaRia
Imports Optiview.Funcoes_Partilhadas

Partial Public Class fmOptiview
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Works in two coordinate systems: the sheet's own units, with y growing upward from the sheet's
  ''' bottom edge, and bitmap pixels, with y growing downward. Each shape is converted by flipping y
  ''' against the sheet width and multiplying by one common scale.
  ''' </summary>
  Private Sub Draw(ByVal Sheet As FensaRia.SheetInfo)
    ' The offcut rules are looked up from the product text currently shown in lblProduto, so that
    ' label must be set before Draw runs.
    Dim Guarda_Retalhos As Boolean = Verifica_Guarda_Retalhos(lblProduto.Text)
    ' The minimum sizes come back as strings and are converted with CDbl only in the waste loop,
    ' and only when Guarda_Retalhos is true. They must be numeric in that case or the conversion
    ' throws.
    Dim Largura_Min_Retalho As String = Verifica_Largura_Min_Retalhos(lblProduto.Text)
    Dim Altura_Min_Retalho As String = Verifica_Altura_Min_Retalhos(lblProduto.Text)
    ' Colours are reread from My.Settings on every call, so a changed setting shows on the next
    ' redraw without a restart.
    Cor_Medidas = My.Settings.Cor_Medidas
    Cor_OF = My.Settings.Cor_OF
    Cor_Vidro_Inicio = My.Settings.Cor_Vidro_Inicio
    Cor_Vidro_Fim = My.Settings.Cor_Vidro_Fim
    Cor_Contador = My.Settings.Cor_Contador
    Cor_Desp_Inicio = My.Settings.Cor_Desp_Inicio
    Cor_Desp_Fim = My.Settings.Cor_Desp_Fim
    Dim ESQUADRIA As Integer
    Dim inferior_left, superior_left, inferior_right, superior_right As Integer
    Dim usedpiece As FensaRia.Piece
    Dim pieceExternalID As Integer
    Dim Raio_1 As Integer
    Dim Diametro_1 As Integer
    Dim ang_ent As Integer
    Dim ang_sai As Integer
    Dim alt_esq As Integer
    Dim alt_dir As Integer
    Dim base As Integer
    Dim y_shift As Integer
    Dim x_shift As Integer
    Dim pen_x, pen_y, pen_length, pen_height As Integer
    Dim Variavel_Apoio As Integer
    Dim rectangle As Rectangle
    Dim cnc As String
    Dim fnt2 As Font
    Dim fnt As Font
    Dim grfx As Graphics
    Dim bmp As Bitmap
    Dim z1 As Integer
    ' Each grouping collection below is built from the ones before it, so the call order matters.
    ' Only usedColl, key_Colls, HV_Colls and HV_Colls_size are read again, in the label loop at
    ' the end.
    Dim usedColl As Microsoft.VisualBasic.Collection = X_In_Sheet(Sheet) 'Collection of Keys  eg. 5/P68_4S/VIDRESP69//384-EC
    Dim key_Colls As Microsoft.VisualBasic.Collection = Keys_In_X(Sheet, usedColl) 'Collection of Collections of Keys eg. 5
    Dim piece_Colls As Microsoft.VisualBasic.Collection = Pieces_In_Key_X(Sheet, usedColl, key_Colls) 'Collections of Collection of pieces that belong to a specific Key eg. 5-1, 5-2, 5-3, etc...
    Dim sort_piece_Colls As Microsoft.VisualBasic.Collection = Sort_Pieces_In_Key_X(usedColl, key_Colls, piece_Colls) 'Sort pieces in a Collections of Collections of pieces height descending 
    Dim H_Colls As Microsoft.VisualBasic.Collection = H_Groups_In_Key_X(usedColl, key_Colls, sort_piece_Colls) 'Collection of Collections of pieces that belong to a specific Key and specific height
    Dim H_Colls_Size As Microsoft.VisualBasic.Collection = H_Groups_In_Key_X_Size(usedColl, key_Colls, H_Colls) 'Collection of sizes for the Collection of Collections of pieces eg. 3 pcs 400 mm wide
    Dim HV_Colls As Microsoft.VisualBasic.Collection = VH_Groups_In_Key_X(usedColl, key_Colls, H_Colls, H_Colls_Size) 'Collection of Collections of pieces that belong to a specific Key, specific height and specific width
    Dim HV_Colls_size As Microsoft.VisualBasic.Collection = VH_Groups_In_Key_X_Size(usedColl, key_Colls, HV_Colls) 'Collection of Sizes for Collection of Collections of pieces eg. 3 pcs 400 x 400 mm 
    ' Removes the overlay labels added by the previous Draw; every label created below gets a name
    ' starting with "GLabel_".
    Dim i As Integer = 0
    While (i < Me.Controls.Count)
      Dim fJaRemoveu As Boolean = False
      ' A name needs at least 7 characters for Substring(0, 7) to be valid. Shorter names cannot
      ' match "GLabel_" and are stepped over.
      If Me.Controls(i).Name.Length > 6 Then
        If String.Compare(Me.Controls(i).Name.ToString.Substring(0, 7), "GLabel_") = 0 Then
          ' i is not advanced after a removal, so if Remove_GLabel takes the control out of
          ' Controls, whatever moves into slot i is checked next instead of being skipped.
          Remove_GLabel(Me.Controls(i))
        Else
          i = i + 1
          fJaRemoveu = True
        End If
      Else
        If Not fJaRemoveu Then
          i = i + 1
        End If
      End If
    End While

    ' Display switches are read once here and apply to every piece on this sheet.
    Mostra_Medidas = My.Settings.Mostra_Medidas
    Mostra_Numeracao = My.Settings.Mostra_Numeracao
    Mostra_Posicao = My.Settings.Mostra_Posicao
    MostraQtd = My.Settings.MostraQtd
    MostraFimPedido = My.Settings.MostraFimPedido

    Dim Taxa_de_Utilizacao As Double
    Dim Taxa_de_Utilizacao_Mil As Integer

    ' Assigning to the Integer rounds to a whole number of thousandths, and the result is then
    ' rounded again to two decimals for display. For example, 87.65449 becomes 87654, then 87.654,
    ' then 87.65, shown as "87.65 %".
    Taxa_de_Utilizacao = Sheet.getCoveredSurface
    Taxa_de_Utilizacao_Mil = Taxa_de_Utilizacao * 1000
    Taxa_de_Utilizacao = Taxa_de_Utilizacao_Mil / 1000
    tbUtilizedSurface.Text = Math.Round(Taxa_de_Utilizacao, 2, MidpointRounding.AwayFromZero) & " %"

    ' length is the sheet's extent along x and width its extent along y; both stay in sheet units.
    Dim length As Integer = Sheet.getLength
    Dim width As Integer = Sheet.getWidth

    ' Everything is drawn on this bitmap, sized to Picture1, and shown only at the end through
    ' Mostra_Imagem.
    bmp = New Bitmap(Me.Picture1.Width, Me.Picture1.Height)
    grfx = Graphics.FromImage(bmp)
    grfx.Clear(Color.White)
    Me.txtCnc.Text = ""

    Dim x_scale, y_scale, scale As Single
    ' The 3 pixels kept back leave room for the outline's right and bottom edges. With a 603 x 303
    ' picture and a 6000 x 3210 sheet, x_scale is 0.1 and y_scale is about 0.0935. The smaller
    ' value wins, so the whole sheet fits.
    x_scale = (Me.Picture1.Width - 3) / (length)
    y_scale = (Me.Picture1.Height - 3) / (width)
    ' Use the limiting dimension.
    scale = x_scale
    If (scale > y_scale) Then scale = y_scale
    If (scale > x_scale) Then scale = x_scale

    ' The displayed size adds getEsbY to the length and getEsbX to the width.
    Me.lblLenxWid.Text = (length + Sheet.getEsbY) & " x " & (width + Sheet.getEsbX)

    ' The sheet outline is drawn with the form-level myPen before anything else, so pieces and
    ' wastes are painted over it.
    grfx.DrawRectangle(myPen, 0, 0, length * scale, width * scale)
    Dim noCuttings As Integer = Sheet.getNoCuttings
    cnc = Sheet.getCNC
    ' "V" and "N" are stripped first, then each "L0C" to "L5C" token is replaced by a spaced axis
    ' letter. For example, "L0C1200" becomes " X 1200".
    cnc = cnc.Replace("V", "")
    cnc = cnc.Replace("N", "")
    cnc = cnc.Replace("L0C", " X ")
    cnc = cnc.Replace("L1C", " Y ")
    cnc = cnc.Replace("L2C", " Z ")
    cnc = cnc.Replace("L3C", " W ")
    cnc = cnc.Replace("L4C", " Q ")
    cnc = cnc.Replace("L5C", " R ")
    ' SepararCnc receives the cleaned string before CNC_Dados and NoCuttings_CNC are read in the
    ' cut-text loop further down.
    SepararCnc(cnc)

    Dim waste As FensaRia.Waste
    Dim corte As FensaRia.Cut
    Dim noPieces As Integer
    Dim noWastes As Integer
    noPieces = Sheet.getNoPieces
    Dim retalho As Integer = 1
    Dim Barra As Integer = 0
    Me.lbWaste.Items.Clear()
    ' When the removal loop ends, i equals Controls.Count, so Limpa_Moldes receives the number of
    ' controls left after the old labels are gone.
    Limpa_Moldes = i
    ' n is the sheet width in sheet units, used later to flip the label rectangles' y coordinates.
    Dim n As Integer = Sheet.getWidth
    ' The edge offsets in sheet units, added to piece coordinates in the shape branches.
    y_shift = Sheet.getEsbY
    x_shift = Sheet.getEsbX
    fnt = New Font("Arial", 7, FontStyle.Regular)
    fnt2 = New Font("Arial", 15, FontStyle.Regular)
    ' z1 indexes File_Linhas_Dat and restarts at zero on every Draw.
    Contador_File_N_Dat = 0
    z1 = 0
    Dim contador As Integer
    contador = 0

    Dim x_width, x_height As Double
    Dim width1, height1 As Double
    Dim font1Name As String
    Dim font_height As Double
    Dim font_width As Double
    Dim x_font_height As Double
    Dim x_font_width As Double
    Dim font_size As Integer
    Dim Font2_size As Integer
    Dim font1 As Font
    Dim font2 As Font
    Dim alt_esq1, alt_esq2, bs1, bs2, diar, ESQUADRIA4, s1, E1 As Double
    Dim a1, b1 As Double
    Dim Base_Util, Diametro1, c, h, suplementar, C11, r, e, d, b11 As Double
    Dim X0, Y0, C3, C0, a, b, A_1, C1, alpha, beta, extra1 As Double
    Dim base_peca, altura As Double
    Dim X, y, W As Integer
    Dim z As Double

    ' The loop index doubles as the displayed piece number (i + 1) and as the per-piece index into
    ' InfoLinhasVidros.
    For i = 0 To noPieces - 1
      usedpiece = Sheet.getUsed(i)
      ' The external ID links the placed piece back to its order line in Lpedidos. CodForma zero
      ' means no shape outline is drawn for it.
      pieceExternalID = usedpiece.getExternalID
      ESQUADRIA = Lpedidos(pieceExternalID).CodForma

      ' Order dimensions are turned into pixel Integers here. Only the shape branches below use
      ' them.
      inferior_left = Lpedidos(pieceExternalID).MrgT * scale
      superior_left = Lpedidos(pieceExternalID).MrgB * scale
      inferior_right = Lpedidos(pieceExternalID).MrgE * scale
      superior_right = Lpedidos(pieceExternalID).MrgD * scale
      Raio_1 = Lpedidos(pieceExternalID).Raio * scale
      Diametro_1 = Lpedidos(pieceExternalID).Diametro * scale
      ang_ent = Lpedidos(pieceExternalID).AnguloEntrada * scale
      ang_sai = Lpedidos(pieceExternalID).AnguloSaida * scale

      alt_esq = Lpedidos(pieceExternalID).AlturaEsq * scale

      alt_dir = Lpedidos(pieceExternalID).AlturaDir * scale

      base = Lpedidos(pieceExternalID).Base * scale

      ' tx, ty, bx and by are form-level fields that this loop reuses over and over; they hold
      ' pixels after the next lines.
      tx = usedpiece.getTx
      ty = usedpiece.getTy
      bx = usedpiece.getBx
      by = usedpiece.getBy

      ' Flipping against width makes screen y grow downward, which leaves the top corner with the
      ' larger value. The swap below restores ty as the top. Example: width 3000, scale 0.1, ty 0
      ' and by 1000 give 300 and 200; after the swap ty is 200, by is 300, and the height is 100.
      ty = (width - ty) * scale
      by = (width - by) * scale
      tx = tx * scale
      bx = bx * scale

      Variavel_Apoio = ty
      ty = by
      by = Variavel_Apoio

      pen_x = tx
      pen_y = ty
      pen_length = bx - tx
      pen_height = by - ty
      ' pen_x and pen_y keep this piece's pixel corner even after the shape branches overwrite
      ' tx..by in sheet units.
      rectangle = New Rectangle(pen_x, pen_y, pen_length, pen_height)

      ' A LinearGradientBrush cannot be built on a zero-width or zero-height rectangle, so
      ' degenerate pieces are left unfilled.
      If pen_height <> 0 And pen_length <> 0 Then
        Dim objLinearGradientBrushVertical As System.Drawing.Brush
        objLinearGradientBrushVertical = New System.Drawing.Drawing2D.LinearGradientBrush(rectangle, Cor_Vidro_Inicio, Cor_Vidro_Fim, Drawing2D.LinearGradientMode.Vertical)
        grfx.FillRectangle(objLinearGradientBrushVertical, rectangle)
        objLinearGradientBrushVertical.Dispose()
      End If

      text_size = grfx.MeasureString(i.ToString, fnt)

      ' Font sizes track the piece's pixel size: 12 points per 119.75 pixels in each direction,
      ' averaged. A 239.5 x 119.75 pixel piece gives 24 and 12, so font_size is 18. The 9-point
      ' variant gives 18 and 9, so 13.5 rounds to 14.
      x_width = (usedpiece.getBx - usedpiece.getTx) * scale
      x_height = (usedpiece.getBy - usedpiece.getTy) * scale

      width1 = (usedpiece.getBx - usedpiece.getTx)
      height1 = (usedpiece.getBy - usedpiece.getTy)
      font1Name = "Arial"

      font_height = 12 * x_height / 119.750000536442
      x_font_height = 9 * x_height / 119.750000536442
      font_width = 12 * x_width / 119.750000536442
      x_font_width = 9 * x_width / 119.750000536442

      font_size = Math.Round(((font_height) + (font_width)) / 2, 0, MidpointRounding.AwayFromZero)
      Font2_size = Math.Round(((x_font_height) + (x_font_width)) / 2, 0, MidpointRounding.AwayFromZero)
      ' Font sizes must be positive, so tiny pieces are clamped to 1 point.
      If font_size < 1 Then font_size = 1
      If Font2_size < 1 Then Font2_size = 1

      font1 = New Font(font1Name, font_size, FontStyle.Bold)
      font2 = New Font(font1Name, Font2_size, FontStyle.Regular)

      ' Draw the piece number.
      If Mostra_Numeracao Then
        text_size = grfx.MeasureString(CStr(i + 1), fnt2)
        ' The number sits 3 pixels inside the piece's top-left corner at a fixed 15 points,
        ' whatever the piece size.
        grfx.DrawString(CStr(i + 1), fnt2, Brushes.Black, tx + 3, ty + 3)
      End If

      If MostraQtd Then
        Dim Temp_FontQtd As Font = New Font("Arial", 11, FontStyle.Bold)
        Dim Value As Integer = Sheet.getSheetIndex
        Dim Temp_string As String = ""
        Try
          ' InfoLinhasVidros is indexed first by sheet index and then by piece index. Any failure
          ' is swallowed, leaving an empty string, so a missing entry draws nothing visible.
          Temp_string = InfoLinhasVidros(Value).ActualTotal(i).ToString

        Catch ex As Exception

        End Try

        text_size = grfx.MeasureString(Temp_string, Temp_FontQtd)
        ' Placed at the left edge with the text's bottom on the piece's bottom edge.
        grfx.DrawString(Temp_string, Temp_FontQtd, Brushes.DarkBlue, tx, (by - text_size.Height))
        Temp_FontQtd.Dispose()
      End If

      If MostraFimPedido Then
        Dim Temp_FontFimPedido As Font = New Font("Arial", 12, FontStyle.Bold)
        Dim Value As Integer = Sheet.getSheetIndex
        Dim Temp_string As String = ""
        Try
          Temp_string = InfoLinhasVidros(Value).InicioFim(i).ToString
        Catch ex As Exception

        End Try

        ' A "+" is drawn at 22 points tucked into the bottom-right corner. Any other value,
        ' including empty, is drawn at 30 points, centred vertically on the bottom edge and pushed
        ' 5 pixels past the right edge.
        If Temp_string = "+" Then
          Temp_FontFimPedido = New Font("Arial", 22, FontStyle.Bold)
        Else
          Temp_FontFimPedido = New Font("Arial", 30, FontStyle.Bold)
        End If
        text_size = grfx.MeasureString(Temp_string, Temp_FontFimPedido)

        If Temp_string = "+" Then
          grfx.DrawString(Temp_string, Temp_FontFimPedido, Brushes.DarkBlue, (bx - text_size.Width) + 3, by - text_size.Height + 10)
        Else
          grfx.DrawString(Temp_string, Temp_FontFimPedido, Brushes.DarkBlue, (bx - text_size.Width) + 5, by - (text_size.Height / 2))
        End If
        Temp_FontFimPedido.Dispose()
      End If

      If ESQUADRIA <> 0 Then
        ' Each shaped piece writes two consecutive File_Linhas_Dat entries, first the doubled Raio
        ' in P_X and P_Y and then P_Molde = 1. z1 therefore advances by two per shaped piece, and
        ' the shared array must have room for that.
        File_Linhas_Dat(z1).P_X = Lpedidos(pieceExternalID).Raio * 2
        File_Linhas_Dat(z1).P_Y = Lpedidos(pieceExternalID).Raio * 2

        z1 = z1 + 1

        File_Linhas_Dat(z1).P_Molde = 1
        z1 = z1 + 1
        Dim i1 As Integer
        Dim i2 As Integer
        Dim epx As Integer

        i1 = 0
        i2 = 0
        epx = 0

        ' Looks up the grid row whose first cell equals the shape code and takes its third cell as
        ' the drawing type. The search starts at row 1, so row 0 is never matched. Setting i1 to
        ' RowCount ends the loop after the first match. With no match, epx stays 0 and no outline
        ' is drawn.
        For i1 = 1 To GridFormaLinha.RowCount - 1
          If GridFormaLinha.Rows.Item(i1).Cells(0).Value = ESQUADRIA Then
            epx = CInt(GridFormaLinha.Rows.Item(i1).Cells(2).Value)
            i2 = i1
            i1 = GridFormaLinha.RowCount
          End If
        Next

        Dim ypx As Double
        Dim xpx As Double
        Dim hpx As Double
        Dim bpx As Double
        Dim rpx As Double

        Dim dpx As Double
        Dim a1px As Double
        Dim a2px As Double
        Dim alesqpx As Double
        Dim aldirpx As Double
        Dim bspx As Double

        ' Unscaled order values, used in the branches both to detect rotation and in geometry
        ' worked out in sheet units.
        ypx = Lpedidos(pieceExternalID).MrgT
        xpx = Lpedidos(pieceExternalID).MrgB
        hpx = Lpedidos(pieceExternalID).MrgE
        bpx = Lpedidos(pieceExternalID).MrgD
        rpx = Lpedidos(pieceExternalID).Raio
        dpx = Lpedidos(pieceExternalID).Diametro
        a1px = Lpedidos(pieceExternalID).AnguloEntrada
        a2px = Lpedidos(pieceExternalID).AnguloSaida
        alesqpx = Lpedidos(pieceExternalID).AlturaEsq
        aldirpx = Lpedidos(pieceExternalID).AlturaDir
        bspx = Lpedidos(pieceExternalID).Base

        ' In each branch, tx..by are first recomputed in sheet units with the edge offsets,
        ' flipped without scale, and turned into placed width and height. Comparing those with the
        ' order's Base and height shows whether the optimiser rotated the piece. If it did, the
        ' outline's axes are swapped. All drawing is anchored at pen_x and pen_y.
        Select Case epx
          ' Types 1 to 4 draw the same thing: a red circle of the scaled Diametro inset by the
          ' margins. When the piece is rotated, the two margin offsets trade places.
          Case 1
            pen_length = Diametro_1
            pen_height = Diametro_1
            alesqpx = Lpedidos(pieceExternalID).AlturaEsq
            bspx = Lpedidos(pieceExternalID).Base
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If bspx = pen_length_pilha And alesqpx = pen_height_pilha Then
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_right, pen_y + inferior_left, pen_length, pen_height)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            Else
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_left, pen_y + inferior_right, pen_height, pen_length)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)

            End If
          Case 2
            pen_length = Diametro_1
            pen_height = Diametro_1
            alesqpx = Lpedidos(pieceExternalID).AlturaEsq
            bspx = Lpedidos(pieceExternalID).Base
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If bspx = pen_length_pilha And alesqpx = pen_height_pilha Then
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_right, pen_y + inferior_left, pen_length, pen_height)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            Else
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_left, pen_y + inferior_right, pen_height, pen_length)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            End If

          Case 3
            pen_length = Diametro_1
            pen_height = Diametro_1
            alesqpx = Lpedidos(pieceExternalID).AlturaEsq
            bspx = Lpedidos(pieceExternalID).Base
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If bspx = pen_length_pilha And alesqpx = pen_height_pilha Then
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_right, pen_y + inferior_left, pen_length, pen_height)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            Else
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_left, pen_y + inferior_right, pen_height, pen_length)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            End If

          Case 4
            pen_length = Diametro_1
            pen_height = Diametro_1
            alesqpx = Lpedidos(pieceExternalID).AlturaEsq
            bspx = Lpedidos(pieceExternalID).Base
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If bspx = pen_length_pilha And alesqpx = pen_height_pilha Then
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_right, pen_y + inferior_left, pen_length, pen_height)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            Else
              Dim rectangle_pilha As Rectangle = New Rectangle(pen_x + inferior_left, pen_y + inferior_right, pen_height, pen_length)
              grfx.DrawEllipse(Pens.Red, rectangle_pilha)
            End If

          ' Triangle with its apex at the middle of the top edge, or at the middle of the left
          ' edge when rotated. Here x is mirrored against 6000 * scale, which makes the width
          ' negative, so it is made absolute before the rotation test.
          Case 5
            alesqpx = Lpedidos(pieceExternalID).AlturaEsq
            bspx = Lpedidos(pieceExternalID).Base
            tx = ((6000 * scale) - usedpiece.getTx + x_shift)
            ty = usedpiece.getTy + y_shift
            bx = ((6000 * scale) - usedpiece.getBx + x_shift)
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If pen_length_pilha < 0 Then
              pen_length_pilha = -pen_length_pilha
            End If

            If (bspx = pen_length_pilha) And (alesqpx = pen_height_pilha) Then
              Dim pp1_pilha As New PointF(pen_x + (base / 2), pen_y)
              Dim pp2_pilha As New PointF(pen_x, pen_y + alt_esq)
              Dim pp3_pilha As New PointF(pen_x + base, pen_y + alt_esq)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            Else
              Dim pp1_pilha As New PointF(pen_x, pen_y + (base / 2))
              Dim pp2_pilha As New PointF(pen_x + alt_esq, pen_y)
              Dim pp3_pilha As New PointF(pen_x + alt_esq, pen_y + base)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)

            End If
          ' Same triangle as type 5 but inset by the scaled margins; the comparison uses the plain
          ' placed size.
          Case 6
            alesqpx = Lpedidos(pieceExternalID).AlturaEsq
            bspx = Lpedidos(pieceExternalID).Base
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If (bspx = pen_length_pilha) And (alesqpx = pen_height_pilha) Then
              Dim pp1_pilha As New PointF(pen_x + (base / 2) + inferior_right, pen_y + inferior_left)
              Dim pp2_pilha As New PointF(pen_x + inferior_right, pen_y + alt_esq + inferior_left)
              Dim pp3_pilha As New PointF(pen_x + inferior_right + base, pen_y + inferior_left + alt_esq)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)

            Else
              Dim pp1_pilha As New PointF(pen_x + inferior_left, pen_y + (base / 2) + inferior_right)
              Dim pp2_pilha As New PointF(pen_x + alt_esq + inferior_left, pen_y + inferior_right)
              Dim pp3_pilha As New PointF(pen_x + inferior_left + alt_esq, pen_y + inferior_right + base)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            End If

          ' For this type the rotation test compares Diametro rather than AlturaEsq with the
          ' placed height. The drawn figure is a two-point polygon joining the left and right
          ' height marks.
          Case 7

            alesqpx = Lpedidos(pieceExternalID).Diametro
            bspx = Lpedidos(pieceExternalID).Base
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If (bspx = pen_length_pilha) And (alesqpx = pen_height_pilha) Then
              If pen_length_pilha = pen_height_pilha Then
                ' A square placement uses the same segment as the rotated case, from alt_esq on
                ' the top edge to alt_dir on the bottom edge.
                Dim pp1_pilha As New PointF(pen_x + alt_esq, pen_y)
                Dim pp2_pilha As New PointF(pen_x + alt_dir, pen_y + pen_height)
                Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha}
                grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
              Else
                ' Otherwise the segment runs from the left edge, alt_esq up from the bottom, to
                ' the right edge, alt_dir up from the bottom.
                Dim pp1_pilha As New PointF(pen_x, pen_y + pen_height - alt_esq)
                Dim pp2_pilha As New PointF(pen_x + pen_length, pen_y + pen_height - alt_dir)
                Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha}
                grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
              End If
            Else
              Dim pp1_pilha As New PointF(pen_x + alt_esq, pen_y)
              Dim pp2_pilha As New PointF(pen_x + alt_dir, pen_y + pen_height)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            End If
          Case 11, 12
            alt_esq1 = Lpedidos(pieceExternalID).AlturaEsq
            alt_esq2 = Lpedidos(pieceExternalID).AlturaEsq
            bs1 = Lpedidos(pieceExternalID).Base
            bs2 = Lpedidos(pieceExternalID).Base
            diar = Lpedidos(pieceExternalID).Raio
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            ' ESQUADRIA4 is the sagitta of chord Base in a circle of radius Raio, that is r -
            ' sqrt(r^2 - (Base/2)^2). With r 1000 and Base 1200 it is 1000 - 800 = 200.
            ESQUADRIA4 = diar - (0.5 * Math.Sqrt((4 * (diar * diar)) - (bs2 * bs2)))
            If bs1 = pen_length_pilha And alt_esq2 = pen_height_pilha Then
              ' Both branches compute the same value: the distance from the circle centre to the
              ' chord, plus half the difference between the height and the base. For the example
              ' with AlturaEsq 1200 this is 1000 - 200 + 0 = 800.
              alt_esq1 = diar - ESQUADRIA4 + ((alt_esq1 - bs1) / 2)

            Else
              alt_esq1 = diar - ESQUADRIA4 + ((alt_esq1 - bs1) / 2)

            End If
            ' The square root gives back Base/2, so E1 is atan(alt_esq1 / (Base/2)) in degrees.
            ' For the example, atan(800/600) is about 53.13.
            s1 = (alt_esq1 * alt_esq1) + ((bs2 / 2) * (bs2 / 2))
            E1 = alt_esq1 / Math.Sqrt(s1 - (alt_esq1 * alt_esq1))


            E1 = Math.Atan(E1) / Math.PI * 180

            ' The arc is symmetric about the top (270 degrees), starting at 180 + E1 and sweeping
            ' 2 * (90 - E1). That is 233.13 and 73.74 degrees in the example. The rotated form is
            ' centred on 180 degrees instead.
            If bs1 = pen_length_pilha And alt_esq2 + ypx = pen_height_pilha Then
              Dim rectangle_cima As Rectangle = New Rectangle(pen_x - (Raio_1 - (base / 2)), pen_y + 1 + inferior_left, pen_length + ((Raio_1 - (base / 2)) * 2), pen_height + ((Raio_1 - (base / 2)) * 2) - inferior_left)
              Dim start_angle_cima As Single = 180 + E1
              Dim sweep_cima As Single = ((180 - (90 + E1)) * 2)
              grfx.DrawArc(Pens.Red, rectangle_cima, start_angle_cima, sweep_cima)

            Else
              Dim rectangle_cima As Rectangle = New Rectangle(pen_x + 1 + (ypx * scale), pen_y - (Raio_1 - (base / 2)) + 1, pen_length + ((Raio_1 - (base / 2)) * 2) - inferior_left, pen_height + ((Raio_1 - (base / 2)) * 2))
              Dim Start_angle_cima As Single = 90 + E1
              Dim sweep_cima As Single = (90 - E1) * 2
              grfx.DrawArc(Pens.Red, rectangle_cima, Start_angle_cima, sweep_cima)

            End If
          Case 13, 15
            alt_esq1 = Lpedidos(pieceExternalID).AlturaEsq
            alt_esq2 = Lpedidos(pieceExternalID).AlturaEsq
            bs1 = Lpedidos(pieceExternalID).Base
            bs2 = Lpedidos(pieceExternalID).Base
            diar = Lpedidos(pieceExternalID).Raio
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            ' Radius from rise and chord: R = (4a^2 + b^2) / (8a), with a = AlturaEsq and b = Base
            ' minus both side margins. With a 200 and b 1200, R = 1,600,000 / 1600 = 1000.
            ' AlturaEsq must be nonzero because it is the divisor.
            a1 = alt_esq1
            b1 = bspx - hpx - bpx
            Raio_1 = 4 * (a1 * a1)
            Raio_1 = Raio_1 + (b1 * b1)
            Raio_1 = Raio_1 / (8 * a1)

            ' The centre sits R - a below the chord (800 in the example). The start angle uses
            ' half the full Base, giving atan(800/600), about 53.13 degrees.
            alt_esq1 = Raio_1 - a1
            s1 = (alt_esq1 * alt_esq1) + ((bspx / 2) * (bspx / 2))
            E1 = alt_esq1 / Math.Sqrt(s1 - (alt_esq1 * alt_esq1))

            E1 = Math.Atan(E1) / Math.PI * 180

            ' Raio_1 is an Integer, so the radius is rounded here both before and after scaling.
            Raio_1 = Raio_1 * scale

            If bs1 = pen_length_pilha And alt_esq2 + ypx = pen_height_pilha Then
              Dim rectangle_cima As Rectangle = New Rectangle(pen_x - (Raio_1 - (base / 2)), pen_y + inferior_left, pen_length + ((Raio_1 - (base / 2)) * 2), (Raio_1 * 2))
              Dim start_angle_cima As Single = 180 + E1
              Dim sweep_cima As Single = ((180 - (90 + E1)) * 2)
              grfx.DrawArc(Pens.Red, rectangle_cima, start_angle_cima, sweep_cima)

            Else
              Dim rectangle_cima As Rectangle = New Rectangle(pen_x + 2 + inferior_left + (inferior_left / 2) + (x_shift * scale), pen_y - (Raio_1 - (base / 2)) + 1, ((Raio_1 - (inferior_left * 2)) * 2), pen_height + ((Raio_1 - (base / 2)) * 2))
              Dim start_angle_cima As Single = 90 + E1
              Dim sweep_cima As Single = (90 - E1) * 2
              grfx.DrawArc(Pens.Red, rectangle_cima, start_angle_cima, sweep_cima)


            End If
          Case 18
            ' b1 and Base_Util hold the same value, the base less both side margins. b1 is kept
            ' for the rotation test and Base_Util feeds the circle geometry.
            b1 = Lpedidos(pieceExternalID).Base - Lpedidos(pieceExternalID).MrgE - Lpedidos(pieceExternalID).MrgD
            Base_Util = Lpedidos(pieceExternalID).Base - Lpedidos(pieceExternalID).MrgE - Lpedidos(pieceExternalID).MrgD
            diar = Lpedidos(pieceExternalID).Raio
            Diametro1 = Lpedidos(pieceExternalID).Diametro
            ' c is always the larger of the two side heights and h the smaller one. The extra
            ' height above the taller side is written over inferior_left in sheet units.
            If (Lpedidos(pieceExternalID).AlturaEsq) > (Lpedidos(pieceExternalID).AlturaDir) Then
              c = Lpedidos(pieceExternalID).AlturaEsq
              h = Lpedidos(pieceExternalID).AlturaDir
            Else
              c = Lpedidos(pieceExternalID).AlturaDir
              h = Lpedidos(pieceExternalID).AlturaEsq
            End If

            If (Lpedidos(pieceExternalID).AlturaEsq) > (Lpedidos(pieceExternalID).AlturaDir) Then
              inferior_left = Lpedidos(pieceExternalID).Altura - c
            Else
              inferior_left = Lpedidos(pieceExternalID).Altura - h
            End If

            suplementar = inferior_left * scale

            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            C11 = Base_Util

            r = diar
            e = c
            d = h
            ' b11 is the rise between the two ends of the chord. The Integer margin fields
            ' subtracted here still hold scaled pixels from the top of the loop.
            b11 = e - d - inferior_right - superior_right
            ' Solves for (a, b) as the larger root of (k^2+1)b^2 - 2k*C3*b + C3^2 - r^2 = 0, where
            ' k = b11/C11 and C3 = (C11^2 + b11^2)/(2*C11). With a = k*b - C3 this gives a^2 + b^2
            ' = r^2 and also (a + C11)^2 + (b - b11)^2 = r^2, so both chord ends lie at distance
            ' r.
            X0 = ((b11 * 2) / (2 * C11))
            Y0 = -((-(C11 * C11)) - (b11 * b11)) / (2 * C11)
            C3 = -((-(C11 * C11)) - (b11 * b11)) / (2 * C11)
            Y0 = -(Y0 * X0 * 2)
            X0 = (X0 * X0) + 1
            C0 = -((r * r) - ((C3 * C3)))
            b = ((-Y0 + (Math.Sqrt((Y0 * Y0) - (4 * (X0 * C0))))) / (2 * X0))
            a = (((2 * b11 * b) - ((C11 * C11)) - (b11 * b11)) / (2 * C11))
            ' A_1 and C1 are the offsets to the second chord end. The two arctangents are moved
            ' into 0..pi so that beta - alpha is the angle the arc spans.
            A_1 = a + C11
            C1 = b - b11
            alpha = Math.Atan(b / a)
            beta = Math.Atan(C1 / A_1)

            If beta < 0 Then
              beta = beta + Math.PI
            End If
            If alpha < 0 Then
              alpha = Math.PI + alpha
            End If

            ' The drawn circle uses half the scaled Diametro as its radius, not Raio. b is turned
            ' into the pixel distance from the bounding box edge.
            Raio_1 = (Diametro1 * scale) / 2
            base = (Diametro1 * scale)
            extra1 = b * scale
            b = Raio_1 - (b * scale)
            a = a * scale

            ' The four placements cover taller-left versus taller-right, each upright or rotated.
            ' The rotated ones shift the start angle by 90 degrees, and the taller-right ones
            ' sweep in the opposite direction.
            If (Lpedidos(pieceExternalID).AlturaEsq) > (Lpedidos(pieceExternalID).AlturaDir) Then
              If (b1 = pen_length_pilha) And (c + ypx = pen_height_pilha) Then
                Dim Rectangle_Maior As Rectangle = New Rectangle(pen_x - Raio_1 - a, pen_y + ((hpx * scale) + (bpx * scale)) - b + 1, Raio_1 * 2, Raio_1 * 2)
                Dim start_angle_CM As Single = -(beta * 180 / Math.PI)
                Dim sweep_CM As Single = ((beta - alpha) * 180 / Math.PI)
                grfx.DrawArc(Pens.Red, Rectangle_Maior, start_angle_CM, sweep_CM)
              Else
                Dim Rectangle_Maior As Rectangle = New Rectangle(pen_x - b + ((hpx * scale) + (bpx * scale)), pen_y + a - Raio_1 + (pen_height_pilha * scale), Raio_1 * 2, Raio_1 * 2)
                Dim start_angle_CM As Single = -90 - (beta * 180 / Math.PI)
                Dim sweep_CM As Single = ((beta - alpha) * 180 / Math.PI)
                grfx.DrawArc(Pens.Red, Rectangle_Maior, start_angle_CM, sweep_CM)
              End If
            Else
              If (b1 + Lpedidos(pieceExternalID).MrgE + Lpedidos(pieceExternalID).MrgD = pen_length_pilha) And (c + ypx = pen_height_pilha) Then
                Dim Rectangle_Maior As Rectangle = New Rectangle(pen_x - Raio_1 + a + pen_length + (((hpx * scale) + (bpx * scale)) / 2), pen_y + (ypx * scale) - b, -((hpx * scale)) - ((bpx * scale)) + (Raio_1 * 2), Raio_1 * 2)
                Dim start_angle_CM As Single = 180 + (beta * 180 / Math.PI)
                Dim sweep_CM As Single = -((beta - alpha) * 180) / Math.PI
                grfx.DrawArc(Pens.Red, Rectangle_Maior, start_angle_CM, sweep_CM)
              Else
                Dim Rectangle_Maior As Rectangle = New Rectangle(pen_x - b + ((hpx * scale) + (bpx * scale)), pen_y - a - Raio_1, Raio_1 * 2, Raio_1 * 2)
                Dim start_angle_CM As Single = 90 + (beta * 180 / Math.PI)
                Dim sweep_CM As Single = -((beta - alpha) * 180) / Math.PI
                grfx.DrawArc(Pens.Red, Rectangle_Maior, start_angle_CM, sweep_CM)
              End If
            End If
          ' Straight cut between the two side heights. Here a placed width equal to Altura marks
          ' the horizontal form; otherwise the segment goes from top to bottom.
          Case 19
            base_peca = Lpedidos(pieceExternalID).Base
            altura = Lpedidos(pieceExternalID).Altura
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            If altura = pen_length_pilha And base_peca = pen_height_pilha Then
              Dim pp1_pilha As New PointF(pen_x, pen_y + pen_height - alt_esq)
              Dim pp2_pilha As New PointF(pen_x + pen_length, pen_y + pen_height - alt_dir)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            Else
              Dim pp1_pilha As New PointF(pen_x + alt_esq, pen_y)
              Dim pp2_pilha As New PointF(pen_x + alt_dir, pen_y + pen_height)
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)


            End If
          Case 25
            base_peca = Lpedidos(pieceExternalID).Base
            altura = Lpedidos(pieceExternalID).Altura
            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            ' X, y and W are Integers, so AlturaEsq, AlturaDir and Base are rounded before
            ' scaling; only z keeps fractions.
            X = Lpedidos(pieceExternalID).AlturaEsq
            y = Lpedidos(pieceExternalID).AlturaDir
            W = Lpedidos(pieceExternalID).Base
            z = Lpedidos(pieceExternalID).Altura

            ' Quadrilateral with the top edge from X to W and the bottom edge from 0 to W - y. For
            ' Base 1000, Altura 500, AlturaEsq 100 and AlturaDir 200, the points are (0,500),
            ' (100,0), (1000,0) and (800,500) before scaling. The rotated form swaps the axes.
            If altura = pen_height_pilha And base_peca = pen_length_pilha Then
              Dim pp1_pilha As New PointF(pen_x + 0, pen_y + (z * scale))
              Dim pp2_pilha As New PointF(pen_x + (X * scale), pen_y + 0)
              Dim pp3_pilha As New PointF(pen_x + (W * scale), pen_y + 0)
              Dim pp4_pilha As New PointF(pen_x + (W - y) * scale, pen_y + (z * scale))
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            Else
              Dim pp1_pilha As New PointF(pen_x + 0, (pen_y + (W * scale)) - (X * scale))
              Dim pp2_pilha As New PointF(pen_x + 0, pen_y + 0)
              Dim pp3_pilha As New PointF(pen_x + (z * scale), pen_y + (y * scale))
              Dim pp4_pilha As New PointF(pen_x + (z * scale), pen_y + (W * scale))
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            End If
          Case 26
            base_peca = Lpedidos(pieceExternalID).Base
            altura = Lpedidos(pieceExternalID).Altura

            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            X = Lpedidos(pieceExternalID).AlturaEsq
            y = Lpedidos(pieceExternalID).AlturaDir
            W = Lpedidos(pieceExternalID).Base
            z = Lpedidos(pieceExternalID).Altura

            ' Mirror of type 25: the top edge runs from 0 to W - y and the bottom edge from X to
            ' W.
            If altura = pen_height_pilha And base_peca = pen_length_pilha Then
              Dim pp1_pilha As New PointF(pen_x + (X * scale), (pen_y + (z * scale)))
              Dim pp2_pilha As New PointF(pen_x + 0, pen_y + 0)
              Dim pp3_pilha As New PointF(pen_x + ((W - y) * scale), pen_y + 0)
              Dim pp4_pilha As New PointF(pen_x + (W * scale), pen_y + (z * scale))

              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            Else
              Dim pp1_pilha As New PointF(pen_x + (z * scale), (pen_y + (W * scale)) - (X * scale))
              Dim pp2_pilha As New PointF(pen_x + (z * scale), (pen_y + 0))
              Dim pp3_pilha As New PointF(pen_x + 0, pen_y + (y * scale))
              Dim pp4_pilha As New PointF(pen_x + 0, (pen_y + (W * scale)))
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            End If

          Case 27
            base_peca = Lpedidos(pieceExternalID).Base
            altura = Lpedidos(pieceExternalID).Altura

            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            X = Lpedidos(pieceExternalID).AlturaEsq
            y = Lpedidos(pieceExternalID).AlturaDir
            W = Lpedidos(pieceExternalID).Base
            z = Lpedidos(pieceExternalID).Altura

            ' Top edge from X to W - y and bottom edge across the full base, so both sides slant
            ' inward.
            If altura = pen_height_pilha And base_peca = pen_length_pilha Then
              Dim pp1_pilha As New PointF(pen_x + 0, pen_y + (z * scale))
              Dim pp2_pilha As New PointF(pen_x + (X * scale), pen_y + 0)
              Dim pp3_pilha As New PointF(pen_x + ((W - y) * scale), pen_y + 0)
              Dim pp4_pilha As New PointF(pen_x + (W * scale), (pen_y + (z * scale)))
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            Else
              Dim pp1_pilha As New PointF(pen_x + (z * scale), pen_y)
              Dim pp2_pilha As New PointF(pen_x + (z * scale), pen_y + (W * scale))
              Dim pp3_pilha As New PointF(pen_x, (pen_y + (W * scale)) - (X * scale))
              Dim pp4_pilha As New PointF(pen_x, (pen_y + (y * scale)))
              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)

            End If
          Case 28
            base_peca = Lpedidos(pieceExternalID).Base
            altura = Lpedidos(pieceExternalID).Altura

            tx = usedpiece.getTx + x_shift
            ty = usedpiece.getTy + y_shift
            bx = usedpiece.getBx + x_shift
            by = usedpiece.getBy + y_shift

            ty = width - ty
            by = width - by

            Variavel_Apoio = ty
            ty = by
            by = Variavel_Apoio

            Dim pen_length_pilha As Integer = bx - tx
            Dim pen_height_pilha As Integer = by - ty

            X = Lpedidos(pieceExternalID).AlturaEsq
            y = Lpedidos(pieceExternalID).AlturaDir
            W = Lpedidos(pieceExternalID).Base
            z = Lpedidos(pieceExternalID).Altura

            ' Top edge across the full base and bottom edge from X to W - y, the inverse of type
            ' 27.
            If altura = pen_height_pilha And base_peca = pen_length_pilha Then
              Dim pp1_pilha As New PointF(pen_x + (X * scale), (pen_y + (z * scale)))
              Dim pp2_pilha As New PointF(pen_x + 0, pen_y + 0)
              Dim pp3_pilha As New PointF(pen_x + (W * scale), pen_y + 0)
              Dim pp4_pilha As New PointF((pen_x + (W - y) * scale), (pen_y + (z * scale)))

              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}
              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            Else
              Dim pp1_pilha As New PointF(pen_x + 0, pen_y + 0)
              Dim pp2_pilha As New PointF(pen_x + 0, pen_y + (W * scale))
              Dim pp3_pilha As New PointF(pen_x + (z * scale), (pen_y + (W * scale)) - (X * scale))
              Dim pp4_pilha As New PointF(pen_x + (z * scale), pen_y + (y * scale))

              Dim curvePoints_pilha() As PointF = {pp1_pilha, pp2_pilha, pp3_pilha, pp4_pilha}

              grfx.DrawPolygon(Pens.Red, curvePoints_pilha)
            End If


        End Select
      End If
      ' These fonts are created for every piece, so they are released at the end of each
      ' iteration.
      font1.Dispose()
      font2.Dispose()
    Next

    ' Draw the wastes.
    noWastes = Sheet.getNoWastes

    ' Wastes go through the same flip, scale and swap as pieces, but are filled either as keepable
    ' offcuts or with a grey hatch.
    For i = 0 To noWastes - 1
      waste = Sheet.getWaste(i)
      tx = waste.getTx
      ty = waste.getTy
      bx = waste.getBx
      by = waste.getBy

      ty = (width - ty) * scale
      by = (width - by) * scale
      tx = tx * scale
      bx = bx * scale

      Variavel_Apoio = ty
      ty = by
      by = Variavel_Apoio

      pen_x = tx
      pen_y = ty
      pen_length = bx - tx
      pen_height = by - ty

      Dim rectangle_retalho As Rectangle = New Rectangle(pen_x, pen_y, pen_length, pen_height)

      ' Zero-sized wastes are skipped for the same brush reason as pieces.
      If pen_height <> 0 And pen_length <> 0 Then

        Dim brush_retalhos As System.Drawing.Brush
        If Guarda_Retalhos Then
          ' And binds tighter than Or here, so a waste qualifies in either orientation. With
          ' minimums 500 wide and 300 high, a 400 x 600 waste fails the first test but passes the
          ' second. Sizes are compared in pixels by scaling the minimums.
          If pen_length >= (CDbl(Largura_Min_Retalho) * scale) And pen_height >= (CDbl(Altura_Min_Retalho) * scale) _
          Or pen_length >= (CDbl(Altura_Min_Retalho) * scale) And pen_height >= (CDbl(Largura_Min_Retalho) * scale) Then
            Dim ll1 As System.Drawing.Drawing2D.LinearGradientBrush
            ll1 = New System.Drawing.Drawing2D.LinearGradientBrush(rectangle_retalho, Cor_Desp_Inicio, Cor_Desp_Fim, Drawing2D.LinearGradientMode.Vertical)
            brush_retalhos = ll1
          Else
            Dim brush_retalhos1 = New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.DashedUpwardDiagonal, Color.DarkGray, Color.White)
            brush_retalhos = brush_retalhos1
          End If
        Else
          Dim brush_retalhos1 = New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.DashedUpwardDiagonal, Color.DarkGray, Color.White)
          brush_retalhos = brush_retalhos1
        End If
        grfx.FillRectangle(brush_retalhos, rectangle_retalho)
        brush_retalhos.Dispose()
      End If

      ' tx..by now hold pixels, so the waste's sheet-unit corners are read again for the list
      ' entry.
      tx = waste.getTx
      ty = waste.getTy
      bx = waste.getBx
      by = waste.getBy

      ' Listed as absolute width x height in sheet units, so the corner order does not matter.
      Me.lbWaste.Items.Add(Math.Abs(bx - tx) & "x" & Math.Abs(by - ty))
    Next i

    ' Draw the cutting lines.
    Dim k As Integer
    k = 0
    Me.txtCnc.Text = ""
    ' Joins the CNC_Dados entries into the text box and blanks each one, so the next Draw starts
    ' from empty entries up to NoCuttings_CNC.
    While (k < NoCuttings_CNC)
      txtCnc.Text = txtCnc.Text + CNC_Dados(k).Var + CNC_Dados(k).medida + CNC_Dados(k).P_Molde
      CNC_Dados(k).P_Molde = ""
      CNC_Dados(k).Var = ""
      CNC_Dados(k).medida = ""
      k = k + 1
    End While
    Dim nopiece As Integer
    nopiece = i
    Dim stam As Integer
    stam = 0
    Dim myPenx As Pen
    ' A 2-pixel red pen for cut lines, disposed after drawing.
    myPenx = New Pen(Color.Red, 2)

    For i = 0 To noCuttings - 1

      Dim cont As Integer = 0
      corte = Sheet.getCut(i)

      tx = corte.getTx
      ty = corte.getTy
      bx = corte.getBx
      by = corte.getBy
      ' Only y needs flipping here; a line does not care which endpoint is on top, so no swap is
      ' needed.
      grfx.DrawLine(myPenx, tx * scale, (Sheet.getWidth - ty) * scale, bx * scale, (Sheet.getWidth - by) * scale)
      z = 0
    Next

    Dim temp_key As String
    Dim temp_line As String
    Dim temp_count As Integer

    ' Walks the keys in order and, for each key known to key_Colls, each line key within it.
    ' temp_count counts the size groups under a line, and only the first group gets dimension
    ' labels.
    For Each temp_key In usedColl

      If key_Colls.Contains(temp_key) Then

        For Each temp_line In key_Colls.Item(temp_key)
          Dim temp_collection As Microsoft.VisualBasic.Collection = HV_Colls_size.Item(temp_key).Item(temp_line)
          temp_count = 0
          For Each Items As Microsoft.VisualBasic.Collection In temp_collection
            temp_count = temp_count + 1

            Dim txt_Comprimento As String = String.Empty
            Dim pos As Long = InStr(temp_line, " ")
            Dim txt_Material As String = String.Empty
            Dim x_barra As Integer = InStr(temp_line, "/")
            Dim x_texto As Integer = 0
            Dim txt_Nome As String = String.Empty
            Dim txt_Vidro As String
            Dim txt_Fim As String
            Dim x_txt_material As String
            Dim y_txt_material As String

            ' A line with a space is split on slashes. Nome is the text before the first space,
            ' Comprimento the text between the first and second "/", and Material the text after
            ' the second "/". For "A1 x/1200/VIDRO" that gives "A1", "1200" and "VIDRO". Two
            ' slashes are required, as this path has no Try.
            If pos > 0 Then
              x_barra = InStr(temp_line, "/")
              txt_Vidro = temp_line.Substring(x_barra, temp_line.Length - x_barra)
              x_barra = InStr(txt_Vidro, "/")
              txt_Fim = txt_Vidro.Substring(x_barra, txt_Vidro.Length - x_barra)
              txt_Material = txt_Fim
              x_barra = InStr(temp_line, "/")
              x_texto = InStr(temp_line, " ")
              txt_Nome = temp_line.Substring(0, x_texto - 1)
              x_txt_material = temp_line.Substring(x_barra, temp_line.Length - x_barra)
              x_barra = InStr(x_txt_material, "/")
              y_txt_material = txt_Vidro.Substring(0, x_barra - 1)
              txt_Comprimento = y_txt_material

            Else
              ' A line without a space takes Material after the first "/", Nome before the first
              ' "-", and Comprimento between the first and second "-". For "A-0850-X/VID" that
              ' gives "VID", "A" and "0850". A failing step leaves the earlier results in place.
              Try
                txt_Material = temp_line.Substring(x_barra, temp_line.Length - x_barra)
                x_barra = InStr(temp_line, "-")
                txt_Nome = temp_line.Substring(0, x_barra - 1)
                txt_Comprimento = temp_line.Substring(x_barra, temp_line.Length - x_barra)
                x_barra = InStr(txt_Comprimento, "-")

              Catch
              End Try


              If x_barra > 0 Then
                txt_Comprimento = txt_Comprimento.Substring(0, x_barra - 1)

                Dim chars() As Char = txt_Comprimento.ToCharArray

                ' Leading zeros are removed one at a time, so "0850" is shown as "850".
                While chars(0) = "0"
                  chars = txt_Comprimento.Remove(0, 1)
                  txt_Comprimento = New String(chars)
                End While
              End If
            End If

            ' The group's rectangle in pixels, flipped against the sheet width n. Fonts use 18
            ' points per 119.75 pixels for the bold label.
            Dim LARGURA_RECIBO_X As Double = (Items("BX") - Items("TX")) * scale
            Dim COMPRIMENTO_RECIBO_Y As Double = (Items("BY") - Items("TY")) * scale
            Dim C_X As Double = (Items("BX") - Items("TX"))
            Dim C_Y As Double = (Items("BY") - Items("TY"))
            Dim TX_RECEIBO As Double = Items("TX") * scale
            Dim BX_RECEIBO As Double = Items("BX") * scale
            Dim BY_RECEIBO As Double = (n - Items("TY")) * scale
            Dim TY_RECEIBO As Double = (n - Items("BY")) * scale
            Dim fontvariavel As String = "Arial"
            Dim font1100_height As Double = 18 * COMPRIMENTO_RECIBO_Y / 119.750000536442
            Dim font1150_height As Double = 9 * COMPRIMENTO_RECIBO_Y / 119.750000536442
            Dim font1100_width As Double = 18 * LARGURA_RECIBO_X / 119.750000536442
            Dim font1150_width As Double = 9 * LARGURA_RECIBO_X / 119.750000536442

            Dim font_v1 As Integer = Math.Round(((font1100_height) + (font1100_width)) / 2, 0, MidpointRounding.AwayFromZero)
            If font_v1 < 1 Then font_v1 = 1

            Dim font_v2 As Integer = Math.Round(((font1150_height) + (font1150_width)) / 2, 0, MidpointRounding.AwayFromZero)
            If font_v2 < 1 Then font_v2 = 1

            Dim font1_25 As Font = New Font(fontvariavel, font_v1, FontStyle.Bold)
            Dim font2_25 As Font = New Font(fontvariavel, font_v2, FontStyle.Regular)
            Dim lblgh As New WindowsControlLibrary1.RotatingLabel
            ' The "GLabel_" prefix is what lets the removal loop at the top find this label on the
            ' next Draw. The suffix is the control count when the label is named.
            lblgh.Name = "GLabel_" + Me.Controls.Count.ToString
            lblgh.Parent = Me
            lblgh.AutoSize = False
            lblgh.BackColor = Color.Empty
            lblgh.ForeColor = Cor_OF
            lblgh.Text = txt_Nome + txt_Comprimento.ToString + "/ " + txt_Material.ToString
            text_size = grfx.MeasureString(txt_Nome + txt_Comprimento.ToString + "/ " + txt_Material.ToString, font1_25)
            ' Groups taller than wide get text turned to 270 degrees, with the label's width and
            ' height swapped to match. In both cases the label is centred on the group rectangle.
            If C_Y > C_X Then

              lblgh.rotationAngle = 270
              lblgh.Height = text_size.Width
              lblgh.Width = text_size.Height
              lblgh.Location = New Point(TX_RECEIBO + ((BX_RECEIBO - TX_RECEIBO) / 2) - text_size.Height / 2, BY_RECEIBO + (((TY_RECEIBO) - BY_RECEIBO) / 2) - text_size.Width / 2)
            Else

              lblgh.rotationAngle = 0
              lblgh.Height = text_size.Height
              lblgh.Width = text_size.Width
              lblgh.Location = New Point(TX_RECEIBO + ((BX_RECEIBO - TX_RECEIBO) / 2) - text_size.Width / 2, BY_RECEIBO + (((TY_RECEIBO) - BY_RECEIBO) / 2) - text_size.Height / 2)
            End If
            lblgh.Font = font1_25
            Me.Controls.Add(lblgh)
            ' Labels must stay above Picture1, which is sent to the back once the image is shown.
            lblgh.BringToFront()

            For Each Items1 As Microsoft.VisualBasic.Collection In HV_Colls.Item(temp_key).Item(temp_line)
              If temp_count < 2 Then

                ' Uses the first piece of the first collection in each sub-group to place the
                ' dimension labels.
                Dim TX_RECEIBO1 As Integer = Items1(1).Item(1).getTx
                Dim BX_RECEIBO1 As Integer = Items1(1).Item(1).getBx
                Dim BY_RECEIBO1 As Integer = Items1(1).Item(1).getTy
                Dim TY_RECEIBO1 As Integer = Items1(1).Item(1).getBy

                ' Flipping the bottom y gives the larger screen value, so TY_RECEIBO_COT is the
                ' piece's lower screen edge and BY_RECEIBO_COT its upper one.
                Dim TY_RECEIBO_COT As Double = (n - BY_RECEIBO1) * scale
                Dim BY_RECEIBO_COT As Double = (n - TY_RECEIBO1) * scale


                Dim BX_RECEIBO_COT As Double = BX_RECEIBO1 * scale
                Dim TX_RECEIBO_COT As Double = TX_RECEIBO1 * scale
                Dim PEN_height_COT As Integer = (BX_RECEIBO_COT - TX_RECEIBO_COT) * scale
                Dim Pen_lenght_COT As Integer = (BY_RECEIBO_COT - TY_RECEIBO_COT) * scale


                ' The numbers shown are the piece's width and height in sheet units, not pixels.
                Dim txt_comprimento_1 As Double = BX_RECEIBO1 - TX_RECEIBO1
                Dim txt_altura_1 As Double = TY_RECEIBO1 - BY_RECEIBO1

                Dim LARGURAs_RECIBO_X As Double = (BX_RECEIBO1 - TX_RECEIBO1) * scale
                Dim COMPRIMENTOs_RECIBO_Y As Double = (TY_RECEIBO1 - BY_RECEIBO1) * scale
                Dim Cs_X As Double = (BX_RECEIBO1 - TX_RECEIBO1)
                Dim Cs_Y As Double = (TY_RECEIBO1 - BY_RECEIBO1)
                Dim TXs_RECEIBO As Double = TX_RECEIBO1 * scale
                Dim BXs_RECEIBO As Double = BX_RECEIBO1 * scale
                Dim BYs_RECEIBO As Double = (n - BY_RECEIBO1) * scale
                Dim TYs_RECEIBO As Double = (n - TY_RECEIBO1) * scale
                Dim fontvariaveLs As String = "Arial"
                Dim font1s100_height As Double = 18 * COMPRIMENTOs_RECIBO_Y / 119.750000536442
                Dim font1s150_height As Double = 12 * COMPRIMENTOs_RECIBO_Y / 119.750000536442
                Dim font1s100_width As Double = 18 * LARGURAs_RECIBO_X / 119.750000536442
                Dim font1s150_width As Double = 12 * LARGURAs_RECIBO_X / 119.750000536442

                Dim font_v1s As Integer = Math.Round(((font1s100_height) + (font1s100_width)) / 2, 0, MidpointRounding.AwayFromZero)
                If font_v1s < 1 Then font_v1s = 1
                Dim font_v2s As Integer = Math.Round(((font1s150_height) + (font1s150_width)) / 2, 0, MidpointRounding.AwayFromZero)
                If font_v2s < 1 Then font_v2s = 1


                Dim font1_s_5 As Font = New Font(fontvariaveLs, font_v1s, FontStyle.Bold)
                Dim font1_s_6 As Font = New Font(fontvariaveLs, font_v2s, FontStyle.Regular)
                Dim lblgh1 As New WindowsControlLibrary1.RotatingLabel
                ' The height label is turned 270 degrees and placed 2 pixels inside the right
                ' edge, centred vertically. The width label sits horizontally centred, just above
                ' the bottom edge.
                If Mostra_Medidas Then
                  lblgh1.Name = "GLabel_" + Me.Controls.Count.ToString
                  lblgh1.Parent = Me
                  lblgh1.AutoSize = False
                  lblgh1.ForeColor = Cor_Medidas
                  lblgh1.Text = CStr(txt_altura_1)
                  lblgh1.rotationAngle = 270
                  lblgh1.Font = font1_s_6

                  Dim text_size111 As SizeF = grfx.MeasureString(txt_altura_1.ToString, font1_s_6)
                  lblgh1.Location = New Point(BX_RECEIBO_COT - (text_size111.Height) - 2, TY_RECEIBO_COT + ((BY_RECEIBO_COT - TY_RECEIBO_COT) / 2) - text_size111.Width / 2)
                  lblgh1.Height = text_size111.Width
                  lblgh1.Width = text_size111.Height
                  Me.Controls.Add(lblgh1)

                  Dim LARGURA_RECIBO_X_s As Double = (BX_RECEIBO1 - TX_RECEIBO1) * scale
                  Dim COMPRIMENTO_RECIBO_Y_s As Double = (TY_RECEIBO1 - BY_RECEIBO1) * scale
                  Dim C_X_s As Double = BX_RECEIBO1 - TX_RECEIBO1
                  Dim C_Y_s As Double = TY_RECEIBO1 - BY_RECEIBO1
                  Dim TX_RECEIBO_s As Double = TX_RECEIBO1 * scale
                  Dim BX_RECEIBO_s As Double = BX_RECEIBO1 * scale
                  Dim BY_RECEIBO_s As Double = (n - BY_RECEIBO1) * scale
                  Dim TY_RECEIBO_s As Double = (n - TY_RECEIBO1) * scale
                  Dim fontvariavel_s As String = "Arial"
                  Dim font1100_height_s As Double = 18 * COMPRIMENTO_RECIBO_Y_s / 119.750000536442
                  Dim font1150_height_s As Double = 12 * COMPRIMENTO_RECIBO_Y_s / 119.750000536442
                  Dim font1100_width_s As Double = 18 * LARGURA_RECIBO_X_s / 119.750000536442
                  Dim font1150_width_s As Double = 12 * LARGURA_RECIBO_X_s / 119.750000536442

                  Dim font_v1_s As Integer = Math.Round(((font1100_height_s) + (font1100_width_s)) / 2, 0, MidpointRounding.AwayFromZero)
                  If font_v1_s < 1 Then font_v1_s = 1
                  Dim font_v2_s As Integer = Math.Round(((font1150_height_s) + (font1150_width_s)) / 2, 0, MidpointRounding.AwayFromZero)
                  If font_v2_s < 1 Then font_v2_s = 1

                  Dim font_1s As Font = New Font(fontvariavel_s, font_v1_s, FontStyle.Bold)
                  Dim font_2s As Font = New Font(fontvariavel_s, font_v2_s, FontStyle.Regular)
                  Dim lblgh11 As New WindowsControlLibrary1.RotatingLabel
                  lblgh11.Parent = Me
                  lblgh11.Name = "GLabel_" + Me.Controls.Count.ToString
                  lblgh11.AutoSize = False
                  lblgh11.ForeColor = Cor_Medidas
                  lblgh11.Text = txt_comprimento_1.ToString
                  lblgh11.rotationAngle = 0
                  lblgh11.Font = font_2s
                  Dim text_size11 As SizeF = grfx.MeasureString(txt_comprimento_1.ToString, font_2s)
                  lblgh11.Location = New Point(TX_RECEIBO_COT + ((BX_RECEIBO_COT - TX_RECEIBO_COT) / 2) - text_size11.Width / 2, TY_RECEIBO_COT - text_size11.Height - 1)
                  lblgh11.Height = text_size11.Height
                  lblgh11.Width = text_size11.Width
                  Me.Controls.Add(lblgh11)
                End If
              End If
            Next
          Next

        Next
      End If
    Next

    ' Show the Graphics.
    myPenx.Dispose()
    ' Fonts and the Graphics are released before the bitmap is handed over.
    fnt.Dispose()
    fnt2.Dispose()
    grfx.Dispose()

    ' Mostra_Imagem receives the finished bitmap. The picture is then sent to the back so the
    ' overlay labels stay visible.
    Mostra_Imagem(bmp)
    Me.Picture1.SendToBack()

    ' curentSheet is zero-based, so the first of four sheets shows as "1/4".
    Me.lblchapa.Text = (curentSheet + 1) & "/" & NoUsedSheets.ToString


  End Sub
End Class
