' Renders one cutting sheet into an off-screen bitmap and overlays label controls on the form.
' Each call first rebuilds a chain of grouping collections and removes every label left by the
' previous call. It then scales the sheet to fit Picture1 and highlights the pieces and wastes
' that lie wholly between Previous_X and Current_X. Shaped pieces get an outline chosen through
' GridFormaLinha, and every cut is drawn as a line. After that, reference and dimension labels are
' placed over each group. The Graphics object is disposed before the finished bitmap goes to
' Mostra_Imagem. The method reads and writes shared form fields: Lpedidos, File_Linhas_Dat,
' CNC_Dados, the coordinate fields tx, ty, bx and by, and the band limits Previous_X and
' Current_X.
Imports FensaRia
Imports Microsoft.Reporting.WinForms
Imports System.Math
Imports System.Data.SqlClient

Imports WindowsControlLibrary1
Partial Public Class fmOptiview
    Inherits Form

    ''' <summary>
    ''' Sheet must expose its size, its Esb offsets, its covered surface, its CNC text, and indexed
    ''' lists of used pieces, wastes and cuts. Each count read from it bounds a zero-based loop, so
    ''' a count of zero skips that layer of the drawing and leaves the rest intact.
    ''' </summary>
    Private Sub Draw_X_Em_X(ByVal Sheet As SheetInfo)

        ' The colours are read again from the application settings on every redraw, so a colour
        ' changed in the settings shows at the next call without reopening the form.
        Cor_Medidas = My.Settings.Cor_Medidas
        Cor_OF = My.Settings.Cor_OF
        Cor_Vidro_Inicio = My.Settings.Cor_Vidro_Inicio
        Cor_Vidro_Fim = My.Settings.Cor_Vidro_Fim
        Cor_Contador = My.Settings.Cor_Contador
        Cor_Desp_Inicio = My.Settings.Cor_Desp_Inicio
        Cor_Desp_Fim = My.Settings.Cor_Desp_Fim

        ' The grouping collections are built as a chain: each builder receives the results of the
        ' builders before it, so these calls must keep their order. Only X_Group, Keys_X,
        ' Grid_V_In_X and Grid_V_In_X_Size are read later, by the label loop near the end of this
        ' method.
        Dim X_Group As Collection = X_In_Sheet(Sheet)
        Dim Keys_X As Collection = Keys_In_X(Sheet, X_Group)
        Dim Pieces_In_X As Collection = Pieces_In_Key_X(Sheet, X_Group, Keys_X)
        Dim Sort_Pieces_In_X As Collection = Sort_Pieces_In_Key_X(X_Group, Keys_X, Pieces_In_X)
        Dim Grid_H_In_X As Collection = H_Groups_In_Key_X(X_Group, Keys_X, Sort_Pieces_In_X)
        Dim Grid_H_In_X_Size As Collection = H_Groups_In_Key_X_Size(X_Group, Keys_X, Grid_H_In_X)
        Dim Grid_V_In_X As Collection = VH_Groups_In_Key_X(X_Group, Keys_X, Grid_H_In_X, Grid_H_In_X_Size)
        Dim Grid_V_In_X_Size As Collection = VH_Groups_In_Key_X_Size(X_Group, Keys_X, Grid_V_In_X)

        Dim cont_keys As Integer
        Dim Cut_Xo, Cut_Yo, Cut_Xf, Cut_Yf As Integer

        Dim Pedido_Angulo_Esq, Pedido_Angulo_Dir, Pedido_Altura_Esq, Pedido_Altura_Dir, FormaEngine, Pedido_Base As Integer
        Dim pic As Bitmap
        Dim Piece_Length, Piece_Width As Integer
        Dim text_CNC As String
        Dim Forma_px, Forma_py, xCont As Integer
        'in pixels
        Dim A_in_Forma_X, A_in_Forma_Y, A_out_Forma_X, A_out_Forma_Y, A_in_Forma_Z, A_in_Forma_R, A_in_Forma_Q As Integer

        Dim New_Forma_Diametro, New_Forma_Y_Inicio, New_Forma_X_Inicio, New_Forma_X_Medida, New_Forma_Z_Medida, New_Forma_Y_Medida, New_Forma_R_Medida, New_Forma_Q_Medida As Integer
        Dim g As Graphics
        Dim Col As Collection
        Dim Grid As Collection
        Dim cont_pedido As Integer
        Dim Draw_Piece As Boolean
        Dim cont As Integer
        Dim Width, Height As Integer
        Dim avg As Collection
        Dim CC As Integer
        Dim Mrg_IN_Y, Mrg_Out_Y, Mrg_IN_X, Mrg_Out_X, A_IN_FormaXY, A_out_Forma, cncX1, cncY1 As Integer
        Dim Ray_Forma, Diametro_Forma, f As Integer
        Dim Previous_X_Diam As Integer
        Dim Forma As Integer
        Dim cont_1_angulo, cont_2_Altura, cont_3_base, cut_begin_x, cut_begin_y, ind_cut, cut_size_x, cut_size_y As Integer
        Dim Sheet_Cut As Cut
        Dim contador As Integer
        Dim Avg_Angles As Collection
        Dim avg_Altura As Collection
        Dim cont_key As Integer
        Dim cont_piece As Integer
        Dim cont_waste As Integer
        Dim cut_width As Integer
        Dim cut_factor As Single
        Dim cut_factor_x As Single
        Dim cut_factor_y As Single
        Dim Bar_start_X As Double
        Dim Bar_start_Y As Double
        Dim bar_end_X As Double
        Dim bar_end_Y As Double
        Dim cont_Alturas, Pos_Actual_Y, Pos_Actual_X, Pos_Inicial_Y, Pos_Inicial_X As Integer
        Dim txt_size As SizeF
        Dim cont_X_Group As Integer
        Dim aux_int As Integer

        Dim cont_lines As Integer

        'Existem linhas que contém o nome de variaveis
        While cont_lines < Me.Controls.Count

            Dim line_sent As Boolean = False

            'Antes de testar a letra do nome da variaveis, tem de confirmar que a String tem 7 ou mais caracteres
            If Me.Controls(cont_lines).Name.Length > 6 Then
                ' String.Compare with two arguments is case-sensitive, so a control named
                ' GLabel_12 is removed but one named glabel_12 is kept.
                If String.Compare(Me.Controls(cont_lines).Name.ToString.Substring(0, 7), "GLabel_") = 0 Then

                    'Elimino a Label
                    Remove_GLabel(Me.Controls(cont_lines))

                    'Da mesma forma como foi removido 1 elemento do total , não incremento +1 para ir testar o próximo
                    'mas que agora já é o elemento seguinte
                Else
                    cont_lines += 1
                    line_sent = True

                End If

            Else
                ' A name of six characters or fewer cannot carry the prefix. line_sent is declared
                ' anew with False on each pass, so this branch always advances the index and the
                ' loop cannot stall on a short name.
                If Not line_sent Then
                    cont_lines += 1
                End If

            End If

        End While


        ' Mostra_Numeracao controls the piece counters and Mostra_Medidas controls the dimension
        ' labels further down; both are reread on each call.
        Mostra_Medidas = My.Settings.Mostra_Medidas
        Mostra_Numeracao = My.Settings.Mostra_Numeracao
        Mostra_Posicao = My.Settings.Mostra_Posicao

        Dim b As Double
        ' Truncates the covered-surface figure to three decimals before it is rounded for display.
        ' Assigning to the Integer CC rounds to the nearest whole number, with ties going to even.
        ' For example, 73.45678 becomes 73457, then 73.457, and is shown as 73.46 %.
        b = Sheet.getCoveredSurface()
        CC = b * 1000
        b = CC / 1000

        tbUtilizedSurface.Text = Math.Round(b, 2, MidpointRounding.AwayFromZero) & " %"


        Piece_Length = Sheet.getLength
        Piece_Width = Sheet.getWidth

        ' Everything is drawn off-screen on a bitmap the size of Picture1. Nothing reaches the
        ' screen until Mostra_Imagem receives the bitmap at the end.
        pic = New Bitmap(Picture1.Width, Picture1.Height)
        g = Graphics.FromImage(pic)
        g.Clear(Color.White)

        txtCnc.Text = ""
        'Cálculo escala   ************************************************************************************************************

        Dim escala_Largura, escala_Altura, escala As Single


        ' The three pixels subtracted keep the outline inside the picture. The smaller of the two
        ' ratios wins, so the whole sheet always fits. For example, with Picture1 at 603 x 403 and
        ' a sheet of 4000 x 2000, the ratios are 0.15 and 0.2, and escala is 0.15.
        escala_Largura = (Picture1.Width - 3) / Piece_Length
        escala_Altura = (Picture1.Height - 3) / Piece_Width
        escala = escala_Largura


        'cálculo sempre pela medida menor
        If escala > escala_Altura Then escala = escala_Altura
        If escala > escala_Largura Then escala = escala_Largura

        ' The label shows the sheet size with the Esb values added back, while all drawing uses
        ' getLength and getWidth without them.
        lblLenxWid.Text = (Piece_Length + Sheet.getEsbY()) & " x " & (Piece_Width + Sheet.getEsbX())

        ' The outline starts at the top-left pixel and uses the same scale as everything drawn
        ' afterwards.
        g.DrawRectangle(myPen, 0, 0, Piece_Length * escala, Piece_Width * escala)

        'Moldes sobre Vidro
        '------------------

        Dim No_Cuttings As Integer
        Dim Text_Filling As Integer

        Dim txtfile As String

        No_Cuttings = Sheet.getNoCuttings
        ' The CNC text is normalised before it is split: every V and N is deleted, and the codes
        ' L0C to L5C become the axis letters X, Y, Z, W, Q and R, padded with spaces. None of
        ' these codes contains a V or N, so the deletions cannot break them.
        txtfile = Sheet.getCNC
        txtfile = txtfile.Replace("V", "")
        txtfile = txtfile.Replace("N", "")
        txtfile = txtfile.Replace("L0C", " X ")
        txtfile = txtfile.Replace("L1C", " Y ")
        txtfile = txtfile.Replace("L2C", " Z ")
        txtfile = txtfile.Replace("L3C", " W ")
        txtfile = txtfile.Replace("L4C", " Q ")
        txtfile = txtfile.Replace("L5C", " R ")
        ' SepararCnc receives the cleaned text. The txtCnc box cleared above is refilled later
        ' from CNC_Dados, up to NoCuttings_CNC entries.
        SepararCnc(txtfile)

        Draw_Piece = False

        Dim NoPieces, Dim_Cortes, Cor_Dim_Moldes As Integer

        Dim pfile_line As Boolean

        pfile_line = False

        Dim Avenco_Forma, PGrupoForma, Cont_Grupo_Molde As Integer
        Dim VidroTotalIN1, VidroTotalOUT1 As Boolean
        NoPieces = Sheet.getNoPieces
        Avenco_Forma = 1
        PGrupoForma = 0

        lbWaste.Items.Clear()
        ' After the clean-up loop, cont_lines equals Me.Controls.Count, so this stores the number
        ' of controls that survived the removal.
        Limpa_Moldes = cont_lines

        Dim Piece_Width_Glass, esb_y, esb_x As Integer


        Piece_Width_Glass = Sheet.getWidth
        esb_y = Sheet.getEsbY()
        esb_x = Sheet.getEsbX()

        Dim name_font As Font
        ' Small fixed font, used only for the first measurement of each piece number.
        name_font = New Font("Arial", 7, FontStyle.Regular)

        Dim Cont_Linhas_File_Lng_Dat, Cont_Linhas_File_Cnc_Dat, Cont_Linhas_File_Dat As Integer

        ' File_Linhas_Dat is written from index zero on every call, so entries from an earlier
        ' call are overwritten rather than appended to.
        Contador_File_N_Dat = 0
        Cont_Linhas_File_Lng_Dat = 0
        Cont_Linhas_File_Cnc_Dat = 0
        Dim Current_X_pos As Integer
        Dim Previous_X_pos As Integer
        Dim PiceffIndex As Piece

        Dim ExternalID As Integer

        Dim Letra_associada_Bar As String
        Dim text_x1, text_x, piece_Base, piece_alt, piece_tx, piece_ty, piece_bx, piece_by, xaux, yaux As Integer
        ' For each used piece: look up its order and convert it to screen pixels. Pieces inside
        ' the band get a highlight, an optional counter and a shape outline.
        For cont_pedido = 0 To NoPieces - 1
            PiceffIndex = Sheet.getUsed(cont_pedido)
            ExternalID = PiceffIndex.getExternalID
            ' The order record is found through the piece's ExternalID. Its margins and sizes are
            ' in sheet units, so each is multiplied by escala here; the shape cases can then add
            ' them straight to screen positions. Assigning each product to an Integer rounds it.
            Forma = Lpedidos(ExternalID).CodForma
            Mrg_Out_Y = Lpedidos(ExternalID).MrgT * escala
            Mrg_IN_Y = Lpedidos(ExternalID).MrgB * escala
            Mrg_Out_X = Lpedidos(ExternalID).MrgE * escala
            Mrg_IN_X = Lpedidos(ExternalID).MrgD * escala
            Ray_Forma = Lpedidos(ExternalID).Raio * escala
            Diametro_Forma = Lpedidos(ExternalID).Diametro * escala
            A_in_Forma_X = Lpedidos(ExternalID).AnguloEntrada * escala
            A_out_Forma_X = Lpedidos(ExternalID).AnguloSaida * escala
            A_in_Forma_Y = Lpedidos(ExternalID).AlturaEsq * escala
            A_in_Forma_Z = Lpedidos(ExternalID).AlturaDir * escala
            A_in_Forma_R = Lpedidos(ExternalID).Base * escala

            tx = PiceffIndex.getTx

            ty = PiceffIndex.getTy
            bx = PiceffIndex.getBx
            by = PiceffIndex.getBy

            ' The sheet's y axis grows upward while the bitmap's grows downward, so each y value
            ' is subtracted from the sheet width before scaling. For example, with a width of 2000
            ' and a scale of 0.2, ty 0 becomes 400 and by 500 becomes 300.
            ty = (Piece_Width_Glass - ty) * escala
            by = (Piece_Width_Glass - by) * escala

            tx = (tx * escala)
            bx = (bx * escala)

            'Troquei valores para ficar com o ponto mais baixo e mais a esquerda inicio.

            cncY1 = ty
            ' The swap puts the upper screen edge in ty and the lower edge in by. In the example
            ' above, ty becomes 300 and by becomes 400.
            ty = by
            by = cncY1

            ' These four values are used as the left edge, top edge, width and height of the piece
            ' on screen, in that order, which is the order the Rectangle constructors below
            ' expect.
            Pos_Actual_Y = tx
            Pos_Inicial_Y = ty
            Pos_Inicial_X = bx - tx
            Pos_Actual_X = by - ty

            ' Only pieces lying wholly between Previous_X and Current_X, both scaled to pixels
            ' here, are highlighted. The same test also decides whether the counter label is kept
            ' and whether a shape outline is drawn.
            If tx >= CInt(Previous_X * escala) And bx <= CInt(Current_X * escala) Then

                'Grafismo para mostrar molde recentemente aberto
                Dim Rect_Molde_Off As Rectangle
                Dim Myb_Molde_Off As Drawing2D.LinearGradientBrush

                Rect_Molde_Off = New Rectangle(Pos_Actual_Y, Pos_Inicial_Y, Pos_Inicial_X, Pos_Actual_X)

                ' LinearGradientBrush throws for a rectangle with zero width or height, so pieces
                ' of zero size on screen are skipped.
                If Pos_Actual_X <> 0 And Pos_Inicial_X <> 0 Then
                    Myb_Molde_Off = New  _
                        Drawing2D.LinearGradientBrush(Rect_Molde_Off, Color.WhiteSmoke, Color.DarkBlue, Drawing2D.LinearGradientMode.Vertical)

                    g.FillRectangle(Myb_Molde_Off, Rect_Molde_Off)
                    ' A new brush is made for each piece, so each one is disposed before the next
                    ' iteration.
                    Myb_Molde_Off.Dispose()

                End If

            End If


            Me.text_size = g.MeasureString((cont_pedido + 1).ToString, name_font)

            Dim piece_Length_1, piece_Width_1, Size_Numero, Size_Medida, Piece_Length_Display, Piece_Width_Display As Double

            ' The display sizes in pixels drive the font sizes below. piece_Length_1 and
            ' piece_Width_1 hold the same spans in sheet units.
            Piece_Length_Display = (PiceffIndex.getBx - PiceffIndex.getTx) * escala
            Piece_Width_Display = (PiceffIndex.getBy - PiceffIndex.getTy) * escala

            piece_Length_1 = PiceffIndex.getBx - PiceffIndex.getTx

            piece_Width_1 = PiceffIndex.getBy - PiceffIndex.getTy

            'Dimensão da letra

            Dim letra As String
            Dim sazfont, ESmallfont As Integer
            Dim fntcVBig, fntcVSmall, EfntcVBig, EfntcVSmall As Double
            Dim fntsVBig, fntsVSmall, EfntsVBig, EfntsVSmall As Double
            Dim fntc, fnts, Efntc, Efnts As Integer
            letra = "Arial"

            ' Both font sizes grow linearly with the average of the piece's display height and
            ' width. A piece whose two display sides each equal the divisor gets 12 and 9 points.
            ' A piece half that size gets 6 and 4.5, and AwayFromZero rounds 4.5 to 5.
            fntcVBig = 12 * Piece_Width_Display / 119.750000536442
            fntcVSmall = 9 * Piece_Width_Display / 119.750000536442

            fntsVBig = 12 * Piece_Length_Display / 119.750000536442
            fntsVSmall = 9 * Piece_Length_Display / 119.750000536442

            fntc = Math.Round((fntcVBig + fntsVBig) / 2, 0, MidpointRounding.AwayFromZero)
            fnts = Math.Round((fntcVSmall + fntsVSmall) / 2, 0, MidpointRounding.AwayFromZero)
            If fntc < 1 Then fntc = 1
            If fnts < 1 Then fnts = 1

            Dim name_font_Big, name_font_small As Font
            ' Font needs a size above zero, so both sizes are kept at 1 or more for very small
            ' pieces.
            name_font_Big = New Font(letra, fntc, FontStyle.Bold)
            name_font_small = New Font(letra, fnts, FontStyle.Regular)


            ' Piece numbers start at 1 on screen. Naming the label with the current control count
            ' puts it under the GLabel_ prefix, so the clean-up loop removes it at the next
            ' redraw.
            If Mostra_Numeracao = True Then
                Dim ContadorMolde As Label

                ContadorMolde = New Label()
                ContadorMolde.Name = "GLabel_" & Me.Controls.Count.ToString
                ' Setting Parent already places the label in Me.Controls. That is why the Dispose
                ' call in the out-of-band branch is what takes the label off the form again.
                ContadorMolde.Parent = Me
                ContadorMolde.AutoSize = True
                ContadorMolde.BackColor = Color.White
                ContadorMolde.ForeColor = Cor_Contador
                ContadorMolde.Text = (cont_pedido + 1)
                ContadorMolde.Font = name_font_Big

                Me.text_size = g.MeasureString((cont_pedido + 1).ToString, name_font_Big)
                ' Places the counter in the piece's top-right corner: its right edge one pixel
                ' left of bx, and two pixels below the top edge ty. Because AutoSize is on, the
                ' label's Width already reflects the text and font.
                ContadorMolde.Location = New Point(bx - ContadorMolde.Width - 1, ty + 2)

                If tx >= CInt(Previous_X * escala) And bx <= CInt(Current_X * escala) Then

                    'utilizado para mostrar o último molde de todos , ou seja, o que está ser posicionado
                    Me.Controls.Add(ContadorMolde)

                    ContadorMolde.BringToFront()
                Else
                    ContadorMolde.Dispose()
                    ' The bold font stays alive only while a label kept on the form uses it. It is
                    ' disposed here, and in the branch below, when no label needs it. The small
                    ' font is never assigned to anything and is always released.
                    name_font_Big.Dispose()
                End If

            Else
                name_font_Big.Dispose()
            End If
            name_font_small.Dispose()


            If tx >= CInt(Previous_X * escala) And bx <= CInt(Current_X * escala) Then

                If Forma <> 0 Then

                    ' Each shaped piece inside the band adds two consecutive entries to
                    ' File_Linhas_Dat. The first holds twice Raio in P_X and P_Y; the second holds
                    ' a P_Molde flag of 1.
                    File_Linhas_Dat(Cont_Linhas_File_Lng_Dat).P_X = Lpedidos(ExternalID).Raio * 2
                    File_Linhas_Dat(Cont_Linhas_File_Lng_Dat).P_Y = Lpedidos(ExternalID).Raio * 2
                    Cont_Linhas_File_Lng_Dat += 1

                    File_Linhas_Dat(Cont_Linhas_File_Lng_Dat).P_Molde = 1
                    Cont_Linhas_File_Lng_Dat += 1

                    Dim cont_grid, tipoForma, TipoSelect, Forma_Subst As Integer
                    cont_grid = 0
                    tipoForma = 0
                    Forma_Subst = 0
                    'Valida qual a forma que vai buscar no GridForma
                    For cont_grid = 1 To GridFormaLinha.RowCount - 1

                        If GridFormaLinha.Rows(cont_grid).Cells(0).Value = Forma Then
                            Forma_Subst = GridFormaLinha.Rows(cont_grid).Cells(2).Value
                            tipoForma = cont_grid
                            cont_grid = GridFormaLinha.RowCount

                        End If

                    Next

                    ' These are the order's values in sheet units. Of them, the arc cases read
                    ' AL_MolI, ML_MolI and ML_MolF.
                    Dim AL_MolI, AL_MolF, ML_MolI, ML_MolF, RA_Mol, DI_Mol, AE_Mol, AS_Mol, AO_Mol, AU_Mol, BA_Mol As Double

                    AL_MolI = Lpedidos(ExternalID).MrgT
                    AL_MolF = Lpedidos(ExternalID).MrgB
                    ML_MolI = Lpedidos(ExternalID).MrgE
                    ML_MolF = Lpedidos(ExternalID).MrgD
                    RA_Mol = Lpedidos(ExternalID).Raio
                    DI_Mol = Lpedidos(ExternalID).Diametro
                    AE_Mol = Lpedidos(ExternalID).AnguloEntrada
                    AS_Mol = Lpedidos(ExternalID).AnguloSaida
                    AO_Mol = Lpedidos(ExternalID).AlturaEsq
                    AU_Mol = Lpedidos(ExternalID).AlturaDir
                    BA_Mol = Lpedidos(ExternalID).Base

                    TipoSelect = 0

                    ' Most cases first rebuild tx, ty, bx and by in sheet units, adding the Esb
                    ' offsets and applying the same flip and swap as above. They then compare the
                    ' order's own sizes with that real span to tell whether the piece sits in its
                    ' ordered orientation or is turned by 90 degrees. Screen positions still come
                    ' from the pixel values set before the Select.
                    Select Case Forma_Subst

                        ' A circle of Diametro, drawn as an ellipse in a square box. In the
                        ' ordered orientation the box is shifted right by MrgE and down by MrgT;
                        ' when the piece is turned, the two margins swap axes. The Esb offsets are
                        ' added to both ends of each span, so they cancel out of Largura_Real and
                        ' Altura_Real.
                        Case 1
                            Pos_Inicial_X = Diametro_Forma
                            Pos_Actual_X = Diametro_Forma
                            Dim Altura_Forma, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Rect_Forma As Rectangle
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_X, Pos_Inicial_Y + Mrg_Out_Y, Pos_Inicial_X, Pos_Actual_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            Else
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_Y, Pos_Inicial_Y + Mrg_Out_X, Pos_Actual_X, Pos_Inicial_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            End If

                        ' Same circle and the same orientation and margin rules as case 1.
                        Case 2
                            Pos_Inicial_X = Diametro_Forma
                            Pos_Actual_X = Diametro_Forma
                            Dim Altura_Forma, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Rect_Forma As Rectangle
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_X, Pos_Inicial_Y + Mrg_Out_Y, Pos_Inicial_X, Pos_Actual_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            Else
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_Y, Pos_Inicial_Y + Mrg_Out_X, Pos_Actual_X, Pos_Inicial_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            End If

                        ' Same circle and the same orientation and margin rules as case 1.
                        Case 3
                            Pos_Inicial_X = Diametro_Forma
                            Pos_Actual_X = Diametro_Forma
                            Dim Altura_Forma, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Rect_Forma As Rectangle
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_X, Pos_Inicial_Y + Mrg_Out_Y, Pos_Inicial_X, Pos_Actual_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            Else
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_Y, Pos_Inicial_Y + Mrg_Out_X, Pos_Actual_X, Pos_Inicial_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            End If

                        ' Same circle and the same orientation and margin rules as case 1.
                        Case 4
                            Pos_Inicial_X = Diametro_Forma
                            Pos_Actual_X = Diametro_Forma
                            Dim Altura_Forma, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Rect_Forma As Rectangle
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_X, Pos_Inicial_Y + Mrg_Out_Y, Pos_Inicial_X, Pos_Actual_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            Else
                                Rect_Forma = New Rectangle(Pos_Actual_Y + Mrg_Out_Y, Pos_Inicial_Y + Mrg_Out_X, Pos_Actual_X, Pos_Inicial_X)
                                g.DrawEllipse(Pens.Red, Rect_Forma)
                            End If

                        ' An isosceles triangle with base Base and height AlturaEsq, with no
                        ' margins added. In the ordered orientation, the apex is centred on the
                        ' top edge and the base runs along the lower line. When turned, the apex
                        ' sits at the middle of the left edge and the base is vertical on the
                        ' right.
                        Case 5
                            Dim Altura_Forma, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Pontos As PointF()
                            Dim P1, P2, P3 As PointF
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            ' The x values are mirrored against a fixed width, which leaves bx
                            ' below tx and makes the difference negative. The absolute value taken
                            ' below restores a positive width for the orientation test.
                            tx = 6000 * escala - PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = 6000 * escala - PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Largura_Real < 0 Then Largura_Real = -Largura_Real
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                P1 = New PointF(Pos_Actual_Y + A_in_Forma_R / 2, Pos_Inicial_Y)
                                P2 = New PointF(Pos_Actual_Y, Pos_Inicial_Y + A_in_Forma_Y)
                                P3 = New PointF(Pos_Actual_Y + A_in_Forma_R, Pos_Inicial_Y + A_in_Forma_Y)
                                Pontos = {P1, P2, P3}
                                g.DrawPolygon(Pens.Red, Pontos)
                            Else
                                P1 = New PointF(Pos_Actual_Y, Pos_Inicial_Y + A_in_Forma_R / 2)
                                P2 = New PointF(Pos_Actual_Y + A_in_Forma_Y, Pos_Inicial_Y)
                                P3 = New PointF(Pos_Actual_Y + A_in_Forma_Y, Pos_Inicial_Y + A_in_Forma_R)
                                Pontos = {P1, P2, P3}
                                g.DrawPolygon(Pens.Red, Pontos)
                            End If

                        ' Same triangle as case 5, but offset by the scaled margins: MrgE across
                        ' and MrgT down in the ordered orientation, and the two swapped when
                        ' turned.
                        Case 6
                            Dim Altura_Forma, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Pontos As PointF()
                            Dim P1, P2, P3 As PointF
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                P1 = New PointF(Pos_Actual_Y + A_in_Forma_R / 2 + Mrg_Out_X, Pos_Inicial_Y + Mrg_Out_Y)
                                P2 = New PointF(Pos_Actual_Y + Mrg_Out_X, Pos_Inicial_Y + A_in_Forma_Y + Mrg_Out_Y)
                                P3 = New PointF(Pos_Actual_Y + Mrg_Out_X + A_in_Forma_R, Pos_Inicial_Y + Mrg_Out_Y + A_in_Forma_Y)
                                Pontos = {P1, P2, P3}
                                g.DrawPolygon(Pens.Red, Pontos)
                            Else
                                P1 = New PointF(Pos_Actual_Y + Mrg_Out_Y, Pos_Inicial_Y + A_in_Forma_R / 2 + Mrg_Out_X)
                                P2 = New PointF(Pos_Actual_Y + A_in_Forma_Y + Mrg_Out_Y, Pos_Inicial_Y + Mrg_Out_X)
                                P3 = New PointF(Pos_Actual_Y + Mrg_Out_Y + A_in_Forma_Y, Pos_Inicial_Y + Mrg_Out_X + A_in_Forma_R)
                                Pontos = {P1, P2, P3}
                                g.DrawPolygon(Pens.Red, Pontos)
                            End If

                        ' Draws a single straight segment: a two-point polygon is traced out and
                        ' back along one line. Square pieces in the ordered orientation, and every
                        ' turned piece, get a line from the top edge to the bottom edge, starting
                        ' AlturaEsq and ending AlturaDir in from the left. Other ordered pieces
                        ' get a line from the left edge to the right edge, at heights AlturaEsq
                        ' and AlturaDir measured up from the bottom.
                        Case 7
                            Dim Diametro_Molde, Base_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Pontos As PointF()
                            Dim P1, P2 As PointF
                            Diametro_Molde = Lpedidos(ExternalID).Diametro
                            Base_Forma = Lpedidos(ExternalID).Base
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Base_Forma = Largura_Real And Diametro_Molde = Altura_Real Then
                                If Largura_Real = Altura_Real Then
                                    P1 = New PointF(Pos_Actual_Y + A_in_Forma_Y, Pos_Inicial_Y)
                                    P2 = New PointF(Pos_Actual_Y + A_in_Forma_Z, Pos_Inicial_Y + Pos_Actual_X)
                                    Pontos = {P1, P2}
                                    g.DrawPolygon(Pens.Red, Pontos)
                                Else
                                    P1 = New PointF(Pos_Actual_Y, Pos_Inicial_Y + Pos_Actual_X - A_in_Forma_Y)
                                    P2 = New PointF(Pos_Actual_Y + Pos_Inicial_X, Pos_Inicial_Y + Pos_Actual_X - A_in_Forma_Z)
                                    Pontos = {P1, P2}
                                    g.DrawPolygon(Pens.Red, Pontos)
                                End If
                            Else
                                P1 = New PointF(Pos_Actual_Y + A_in_Forma_Y, Pos_Inicial_Y)
                                P2 = New PointF(Pos_Actual_Y + A_in_Forma_Z, Pos_Inicial_Y + Pos_Actual_X)
                                Pontos = {P1, P2}
                                g.DrawPolygon(Pens.Red, Pontos)
                            End If

                        ' A circular arc over a chord of length Base, with radius Raio. The arc is
                        ' placed on the top of the piece in the ordered orientation, or on its
                        ' left side when turned.
                        Case 11, 12, 13, 15
                            Dim Altura_Arco, Altura_Forma, Base_Forma, Corda, Raio_Arco, Flecha, Hipotenusa2, Angulo_Arco As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Rect_Arco As Rectangle
                            Dim Angulo_Inicio, Angulo_Varrimento As Single
                            Altura_Arco = Lpedidos(ExternalID).AlturaEsq
                            Altura_Forma = Lpedidos(ExternalID).AlturaEsq
                            Base_Forma = Lpedidos(ExternalID).Base
                            Corda = Lpedidos(ExternalID).Base
                            Raio_Arco = Lpedidos(ExternalID).Raio
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            ' Flecha is the sagitta of a chord of length Base in a circle of
                            ' radius Raio. For example, with Raio 500 and Base 600, the root gives
                            ' 400 and Flecha is 100. Raio must be at least half of Base, or
                            ' Math.Sqrt returns NaN.
                            Flecha = Raio_Arco - 0.5 * Math.Sqrt(4 * (Raio_Arco * Raio_Arco) - Corda * Corda)
                            If Base_Forma = Largura_Real And Altura_Forma = Altura_Real Then
                                ' Raio minus Flecha is the distance from the centre to the chord,
                                ' 400 in the example. Half of the amount by which AlturaEsq
                                ' exceeds Base is added to it. Both branches compute the same
                                ' value.
                                Altura_Arco = Raio_Arco - Flecha + (Altura_Arco - Base_Forma) / 2
                            Else
                                Altura_Arco = Raio_Arco - Flecha + (Altura_Arco - Base_Forma) / 2
                            End If
                            ' Hipotenusa2 minus Altura_Arco squared is the square of half the
                            ' chord. So Angulo_Arco is atan of the distance divided by the half
                            ' chord, in degrees: atan(400/300) gives 53.13.
                            Hipotenusa2 = Altura_Arco * Altura_Arco + Corda / 2 * (Corda / 2)
                            Angulo_Arco = Altura_Arco / Math.Sqrt(Hipotenusa2 - Altura_Arco * Altura_Arco)
                            Angulo_Arco = Math.Atan(Angulo_Arco) / Math.PI * 180
                            ' Here the ordered orientation means the real height equals AlturaEsq
                            ' plus MrgT. The bounding box is widened on each side by the scaled
                            ' radius minus half the scaled base, so that the circle's chord spans
                            ' the piece width.
                            If Base_Forma = Largura_Real And Altura_Forma + AL_MolI = Altura_Real Then
                                Rect_Arco = New Rectangle(Pos_Actual_Y - (Ray_Forma - A_in_Forma_R / 2), _
                                                          Pos_Inicial_Y + 1 + Mrg_Out_Y, _
                                                          Pos_Inicial_X + (Ray_Forma - A_in_Forma_R / 2) * 2, _
                                                          Pos_Actual_X + (Ray_Forma - A_in_Forma_R / 2) * 2 - Mrg_Out_Y)
                                ' GDI+ measures angles clockwise from the positive x axis with y
                                ' pointing down. A start of 233.13 degrees with a sweep of 73.74
                                ' therefore traces an arc centred on 270, the top of the circle.
                                Angulo_Inicio = 180 + Angulo_Arco
                                Angulo_Varrimento = (180 - (90 + Angulo_Arco)) * 2
                                g.DrawArc(Pens.Red, Rect_Arco, Angulo_Inicio, Angulo_Varrimento)
                            Else
                                Rect_Arco = New Rectangle(Pos_Actual_Y + 1 + AL_MolI * escala, _
                                                          Pos_Inicial_Y - (Ray_Forma - A_in_Forma_R / 2) + 1, _
                                                          Pos_Inicial_X + (Ray_Forma - A_in_Forma_R / 2) * 2 - Mrg_Out_Y, _
                                                          Pos_Actual_X + (Ray_Forma - A_in_Forma_R / 2) * 2)
                                ' For a turned piece the same arc is rotated onto the left side:
                                ' it starts at 143.13, ends at 216.87, and is centred on 180.
                                Angulo_Inicio = 90 + Angulo_Arco
                                Angulo_Varrimento = (90 - Angulo_Arco) * 2
                                g.DrawArc(Pens.Red, Rect_Arco, Angulo_Inicio, Angulo_Varrimento)
                            End If

                        ' An arc of radius Raio joining two side heights that differ. Its centre
                        ' is found from the chord between the two ends, and the drawn circle is
                        ' sized from Diametro.
                        Case 18
                            Dim Base_Util, Corda, Raio_Arco, Diametro_Arco, Altura_Maior, Altura_Menor, Mrg_Topo As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Corda_C, Raio_R, Altura_H1, Altura_H2, Dif_Altura As Double
                            Dim Coef_A, Coef_B, Termo, Coef_C As Double
                            Dim Centro_X, Centro_X2, Centro_Y, Centro_Y2, Centro_Y_Px, Ang_Inicio, Ang_Fim As Double
                            Dim Rect_Arco As Rectangle
                            Dim Angulo_Inicio, Angulo_Varrimento As Single

                            ' The chord is the base without the left and right margins; Base_Util
                            ' and Corda hold the same value.
                            Base_Util = Lpedidos(ExternalID).Base - Lpedidos(ExternalID).MrgE - Lpedidos(ExternalID).MrgD
                            Corda = Lpedidos(ExternalID).Base - Lpedidos(ExternalID).MrgE - Lpedidos(ExternalID).MrgD
                            Raio_Arco = Lpedidos(ExternalID).Raio
                            Diametro_Arco = Lpedidos(ExternalID).Diametro
                            If Lpedidos(ExternalID).AlturaEsq > Lpedidos(ExternalID).AlturaDir Then
                                Altura_Maior = Lpedidos(ExternalID).AlturaEsq
                                Altura_Menor = Lpedidos(ExternalID).AlturaDir
                            Else
                                Altura_Maior = Lpedidos(ExternalID).AlturaDir
                                Altura_Menor = Lpedidos(ExternalID).AlturaEsq
                            End If
                            ' In both branches this works out to Altura minus AlturaEsq. It
                            ' replaces, for this piece only, the scaled MrgT held in Mrg_Out_Y
                            ' with a value in sheet units.
                            If Lpedidos(ExternalID).AlturaEsq > Lpedidos(ExternalID).AlturaDir Then
                                Mrg_Out_Y = Lpedidos(ExternalID).Altura - Altura_Maior
                            Else
                                Mrg_Out_Y = Lpedidos(ExternalID).Altura - Altura_Menor
                            End If
                            Mrg_Topo = Mrg_Out_Y * escala
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            Corda_C = Corda
                            Raio_R = Raio_Arco
                            Altura_H1 = Altura_Maior
                            Altura_H2 = Altura_Menor
                            Dif_Altura = Altura_H1 - Altura_H2 - Mrg_Out_X - Mrg_IN_X
                            ' These coefficients set up the search for the centre. The points
                            ' equidistant from both chord ends form a straight line, giving
                            ' Centro_X as a multiple of Centro_Y minus Termo. Substituting that
                            ' line into x squared plus y squared equals Raio squared yields the
                            ' quadratic in Centro_Y solved below.
                            Coef_A = Dif_Altura * 2 / (2 * Corda_C)
                            Coef_B = -(-(Corda_C * Corda_C) - Dif_Altura * Dif_Altura) / (2 * Corda_C)
                            Termo = -(-(Corda_C * Corda_C) - Dif_Altura * Dif_Altura) / (2 * Corda_C)
                            Coef_B = -(Coef_B * Coef_A * 2)
                            Coef_A = Coef_A * Coef_A + 1
                            Coef_C = -(Raio_R * Raio_R - Termo * Termo)
                            ' The larger root is taken. For example, with a chord of 600, a height
                            ' difference of 0 and Raio 500: Termo is 300, Coef_A is 1, Coef_B is 0
                            ' and Coef_C is -160000. This gives Centro_Y 400 and Centro_X -300, so
                            ' Centro_X2 is 300 and Centro_Y2 is 400.
                            Centro_Y = (-Coef_B + Math.Sqrt(Coef_B * Coef_B - 4 * (Coef_A * Coef_C))) / (2 * Coef_A)
                            Centro_X = (2 * Dif_Altura * Centro_Y - Corda_C * Corda_C - Dif_Altura * Dif_Altura) / (2 * Corda_C)
                            Centro_X2 = Centro_X + Corda_C
                            Centro_Y2 = Centro_Y - Dif_Altura
                            Ang_Inicio = Math.Atan(Centro_Y / Centro_X)
                            Ang_Fim = Math.Atan(Centro_Y2 / Centro_X2)
                            ' Atan returns values between -90 and 90 degrees, so negative results
                            ' are moved up by pi to keep both angles between 0 and pi. In the
                            ' example, Ang_Inicio becomes 126.87 degrees and Ang_Fim becomes
                            ' 53.13.
                            If Ang_Fim < 0 Then Ang_Fim += Math.PI
                            If Ang_Inicio < 0 Then Ang_Inicio += Math.PI
                            ' The drawn circle is sized from Diametro, not from the Raio used in
                            ' the centre search, and these two values replace the ones computed
                            ' before the Select for this piece.
                            Ray_Forma = Diametro_Arco * escala / 2
                            A_in_Forma_R = Diametro_Arco * escala
                            Centro_Y_Px = Centro_Y * escala
                            ' Centro_Y becomes the offset from the top of the bounding square down
                            ' to the centre's height above the chord: the radius in pixels minus
                            ' the scaled centre height.
                            Centro_Y = Ray_Forma - Centro_Y * escala
                            Centro_X *= escala
                            If Lpedidos(ExternalID).AlturaEsq > Lpedidos(ExternalID).AlturaDir Then
                                If Base_Util = Largura_Real And Altura_Maior + AL_MolI = Altura_Real Then
                                    Rect_Arco = New Rectangle(Pos_Actual_Y - Ray_Forma - Centro_X, _
                                                              Pos_Inicial_Y + ML_MolI * escala + ML_MolF * escala - Centro_Y + 1, _
                                                              Ray_Forma * 2, Ray_Forma * 2)
                                    ' With the worked angles, the arc starts at -53.13 degrees and
                                    ' the sweep is -73.74, so it runs counter-clockwise to
                                    ' -126.87, across the upper part of the circle. Ang_Inicio
                                    ' here is the radian value, not the degree start just set.
                                    Angulo_Inicio = -(Ang_Fim * 180 / Math.PI)
                                    Angulo_Varrimento = (Ang_Fim - Ang_Inicio) * 180 / Math.PI
                                    g.DrawArc(Pens.Red, Rect_Arco, Angulo_Inicio, Angulo_Varrimento)
                                Else
                                    Rect_Arco = New Rectangle(Pos_Actual_Y - Centro_Y + ML_MolI * escala + ML_MolF * escala, _
                                                              Pos_Inicial_Y + Centro_X - Ray_Forma + Altura_Real * escala, _
                                                              Ray_Forma * 2, Ray_Forma * 2)
                                    ' The turned variant starts at -143.13 and sweeps -73.74 to
                                    ' -216.87, which is centred on the left side.
                                    Angulo_Inicio = -90 - Ang_Fim * 180 / Math.PI
                                    Angulo_Varrimento = (Ang_Fim - Ang_Inicio) * 180 / Math.PI
                                    g.DrawArc(Pens.Red, Rect_Arco, Angulo_Inicio, Angulo_Varrimento)
                                End If
                            Else
                                If Base_Util + Lpedidos(ExternalID).MrgE + Lpedidos(ExternalID).MrgD = Largura_Real And Altura_Maior + AL_MolI = Altura_Real Then
                                    Rect_Arco = New Rectangle(Pos_Actual_Y - Ray_Forma + Centro_X + Pos_Inicial_X + (ML_MolI * escala + ML_MolF * escala) / 2, _
                                                              Pos_Inicial_Y + AL_MolI * escala - Centro_Y, _
                                                              -(ML_MolI * escala) - ML_MolF * escala + Ray_Forma * 2, Ray_Forma * 2)
                                    ' When the right side is higher, the sweep sign is inverted:
                                    ' the arc starts at 233.13 and sweeps +73.74 to 306.87, again
                                    ' centred on the top.
                                    Angulo_Inicio = 180 + Ang_Fim * 180 / Math.PI
                                    Angulo_Varrimento = -((Ang_Fim - Ang_Inicio) * 180) / Math.PI
                                    g.DrawArc(Pens.Red, Rect_Arco, Angulo_Inicio, Angulo_Varrimento)
                                Else
                                    Rect_Arco = New Rectangle(Pos_Actual_Y - Centro_Y + ML_MolI * escala + ML_MolF * escala, _
                                                              Pos_Inicial_Y - Centro_X - Ray_Forma, _
                                                              Ray_Forma * 2, Ray_Forma * 2)
                                    ' The turned variant for a higher right side runs from 143.13
                                    ' to 216.87, centred on 180.
                                    Angulo_Inicio = 90 + Ang_Fim * 180 / Math.PI
                                    Angulo_Varrimento = -((Ang_Fim - Ang_Inicio) * 180) / Math.PI
                                    g.DrawArc(Pens.Red, Rect_Arco, Angulo_Inicio, Angulo_Varrimento)
                                End If
                            End If

                        ' Uses the same two segment layouts as case 7, but judges the orientation
                        ' with Altura against the width and Base against the height. A match gives
                        ' the line from the left edge to the right edge; any other case gives the
                        ' line from the top edge to the bottom edge.
                        Case 19
                            Dim Base_Forma, Altura_Forma As Double
                            Dim Largura_Real, Altura_Real, Aux_Y As Integer
                            Dim Pontos As PointF()
                            Dim P1, P2 As PointF
                            Base_Forma = Lpedidos(ExternalID).Base
                            Altura_Forma = Lpedidos(ExternalID).Altura
                            tx = PiceffIndex.getTx + esb_x
                            ty = PiceffIndex.getTy + esb_y
                            bx = PiceffIndex.getBx + esb_x
                            by = PiceffIndex.getBy + esb_y
                            ty = Piece_Width_Glass - ty
                            by = Piece_Width_Glass - by
                            Aux_Y = ty
                            ty = by
                            by = Aux_Y
                            Largura_Real = bx - tx
                            Altura_Real = by - ty
                            If Altura_Forma = Largura_Real And Base_Forma = Altura_Real Then
                                P1 = New PointF(Pos_Actual_Y, Pos_Inicial_Y + Pos_Actual_X - A_in_Forma_Y)
                                P2 = New PointF(Pos_Actual_Y + Pos_Inicial_X, Pos_Inicial_Y + Pos_Actual_X - A_in_Forma_Z)
                                Pontos = {P1, P2}
                                g.DrawPolygon(Pens.Red, Pontos)
                            Else
                                P1 = New PointF(Pos_Actual_Y + A_in_Forma_Y, Pos_Inicial_Y)
                                P2 = New PointF(Pos_Actual_Y + A_in_Forma_Z, Pos_Inicial_Y + Pos_Actual_X)
                                Pontos = {P1, P2}
                                g.DrawPolygon(Pens.Red, Pontos)
                            End If

                    End Select
                End If

            End If

        Next
        Dim No_Wastes As Integer

        No_Wastes = Sheet.getNoWastes

        ' Wastes get the same flip, swap and band test as pieces, but are filled with a grey
        ' gradient instead of blue.
        For cont = 0 To No_Wastes - 1


            Dim Sheet_Waste As Waste

            Sheet_Waste = Sheet.getWaste(cont)
            tx = Sheet_Waste.getTx
            ty = Sheet_Waste.getTy
            bx = Sheet_Waste.getBx
            by = Sheet_Waste.getBy

            'Inverte barra para verificar quais estão com center em baixo esquerdo ( no ecran está em cima esquerdo)

            ty = (Piece_Width_Glass - ty) * escala
            by = (Piece_Width_Glass - by) * escala

            tx = (tx * escala)
            bx = (bx * escala)


            cncY1 = ty
            ty = by
            by = cncY1

            Pos_Actual_Y = tx
            Pos_Inicial_Y = ty
            Pos_Inicial_X = bx - tx
            Pos_Actual_X = by - ty


            If tx >= CInt(Previous_X * escala) And bx <= CInt(Current_X * escala) Then


                'Grafismo de molde recentemente aberto
                Dim Rect_Wst_Off As Rectangle
                Dim Myb_Wst_Off As Drawing2D.LinearGradientBrush

                Rect_Wst_Off = New Rectangle(Pos_Actual_Y, Pos_Inicial_Y, Pos_Inicial_X, Pos_Actual_X)

                If Pos_Actual_X <> 0 And Pos_Inicial_X <> 0 Then
                    Myb_Wst_Off = New _
                        Drawing2D.LinearGradientBrush(Rect_Wst_Off, Color.LightGray, Color.DimGray, Drawing2D.LinearGradientMode.Vertical)

                    g.FillRectangle(Myb_Wst_Off, Rect_Wst_Off)
                    Myb_Wst_Off.Dispose()

                End If

            End If

            ' The raw coordinates are reloaded because tx, ty, bx and by were converted to pixels
            ' above. The list entry shows the height first and then the width. For example, ty 0,
            ' by 300, tx 100 and bx 600 give 300x500. Every waste is listed, whether or not it
            ' lies in the band.
            tx = Sheet_Waste.getTx
            ty = Sheet_Waste.getTy
            bx = Sheet_Waste.getBx
            by = Sheet_Waste.getBy

            lbWaste.Items.Add(Math.Abs(by - ty) & "x" & Math.Abs(bx - tx))

            text_size = g.MeasureString("D", Me.Font)
            ' This band test runs in sheet units against the unscaled Previous_X and Current_X.
            ' The D marker is centred on the waste: x is the scaled midpoint of tx and bx minus
            ' half the text width, and y is the flipped midpoint of ty and by minus half the text
            ' height.
            If tx >= Previous_X And bx <= Current_X Then
                g.DrawString("D", Me.Font, Brushes.DarkRed, (bx + tx) * escala / 2 - text_size.Width / 2, _
                             (Sheet.getWidth - (by + ty) / 2) * escala - text_size.Height / 2)
            End If

        Next

        Dim cont_dados As Integer

        cont_dados = 0
        txtCnc.Text = ""

        ' Appends each entry's Var, medida and P_Molde to txtCnc, then blanks the entry. Once
        ' shown, the CNC_Dados entries hold empty strings until they are filled again.
        While cont_dados < NoCuttings_CNC

            txtCnc.Text = txtCnc.Text & CNC_Dados(cont_dados).Var & CNC_Dados(cont_dados).medida & CNC_Dados(cont_dados).P_Molde
            CNC_Dados(cont_dados).P_Molde = ""
            CNC_Dados(cont_dados).Var = ""
            CNC_Dados(cont_dados).medida = ""

            cont_dados += 1

        End While


        ' After the waste loop, cont equals No_Wastes, because a For variable ends one past its
        ' upper bound; it is 0 when there were no wastes.
        Cont_Linhas_File_Dat = cont

        Dim Cont_CNC As Integer
        Dim Mypen_red, Mypen_white As Pen

        Cont_CNC = 0

        Mypen_red = New Pen(Color.Red, 2)
        Mypen_white = New Pen(Color.LightGray, 2)
        Dim y As Integer

        ' Each cut is a 2-pixel line, with x scaled and y flipped as for the pieces. Cuts wholly
        ' inside the band are red. All other cuts stay visible in light grey, whereas pieces and
        ' wastes outside the band are simply left unfilled.
        For y = 0 To No_Cuttings - 1

            Dim p_conta As Integer
            p_conta = 0
            Sheet_Cut = Sheet.getCut(y)

            tx = Sheet_Cut.getTx
            ty = Sheet_Cut.getTy
            bx = Sheet_Cut.getBx
            by = Sheet_Cut.getBy

            If tx >= Previous_X And bx <= Current_X Then
                g.DrawLine(Mypen_red, _
                           tx * escala, _
                           (Sheet.getWidth - ty) * escala, _
                           bx * escala, _
                           (Sheet.getWidth - by) * escala)
            Else
                g.DrawLine(Mypen_white, _
                           tx * escala, _
                           (Sheet.getWidth - ty) * escala, _
                           bx * escala, _
                           (Sheet.getWidth - by) * escala)
            End If

            cont_keys = 0

        Next

        Dim key As String
        Dim X_Key As String
        Dim No_Key_Pieces As Integer
        Dim Key_Added As Boolean
        Dim obj_Aux, obj_Aux1, obj_str As String
        Dim cont_Pieces As Integer
        Dim Grid_Pieces_X As Collection
        Dim Pieces_V_Separadas As Collection
        Dim P_Referencia As Integer
        Dim text_Reference, text_Piece As String

        ' Places one reference label at the centre of each element of every group. Entries of
        ' X_Group that have no keys in Keys_X are skipped.
        For Each key In X_Group

            If Keys_X.Contains(key) Then

                For Each X_Key In Keys_X(key)

                    ' Each element is a Collection keyed TX, TY, BX and BY, holding sheet units.
                    ' cont_Pieces counts the elements, starting at 1.
                    Grid_Pieces_X = Grid_V_In_X_Size(key).Item(X_Key)
                    cont_Pieces = 0
                    For Each Pieces_V_Separadas In Grid_Pieces_X

                        cont_Pieces += 1

                        ' InStr is 1-based while Substring is 0-based, so using the position of /
                        ' as a start index begins just after the /. text_Piece is therefore
                        ' everything after the first /. With no / in the key, InStr gives 0 and
                        ' the whole key is taken.
                        P_Referencia = InStr(X_Key, "/", CompareMethod.Binary)
                        text_Piece = X_Key.Substring(P_Referencia, X_Key.Length - P_Referencia)

                        P_Referencia = InStr(X_Key, " ", CompareMethod.Binary)

                        ' The reference ends at the first space, or at the first "-" when there is
                        ' none. For example "AB 0042-3/7" gives reference "AB", number "42" and
                        ' piece "7", so the label reads "AB42/7"; "G-0012-1/1" reads "G12/1".
                        If P_Referencia = 0 Then P_Referencia = InStr(X_Key, "-", CompareMethod.Binary)
                        text_Reference = X_Key.Substring(0, P_Referencia - 1)
                        obj_str = X_Key.Substring(P_Referencia, X_Key.Length - P_Referencia)

                        ' The number part ends before its first -. Its leading zeros are then
                        ' removed one at a time, so 0042 becomes 42. Without a - the remainder is
                        ' used as it stands.
                        P_Referencia = InStr(obj_str, "-", CompareMethod.Binary)

                        If P_Referencia > 0 Then

                            obj_str = obj_str.Substring(0, P_Referencia - 1)

                            Dim caratere As Char() = obj_str.ToCharArray()

                            While caratere(0) = "0"

                                caratere = obj_str.Remove(0, 1).ToCharArray

                                obj_str = New String(caratere)

                            End While

                        End If

                        'Aqui, está a definir o valor da font

                        Dim Length_Object, Width_Object As Double

                        ' Display sizes in pixels feed the font sizes, while the real sizes in
                        ' sheet units decide the rotation below.
                        Length_Object = (Pieces_V_Separadas("BX") - Pieces_V_Separadas("TX")) * escala
                        Width_Object = (Pieces_V_Separadas("BY") - Pieces_V_Separadas("TY")) * escala

                        Dim real_length, real_width As Double

                        real_length = Pieces_V_Separadas("BX") - Pieces_V_Separadas("TX")
                        real_width = Pieces_V_Separadas("BY") - Pieces_V_Separadas("TY")
                        Dim ox2, oy1, ox, oy As Double
                        ox = Pieces_V_Separadas("TX") * escala
                        ox2 = Pieces_V_Separadas("BX") * escala
                        oy1 = (Piece_Width_Glass - Pieces_V_Separadas("TY")) * escala
                        oy = (Piece_Width_Glass - Pieces_V_Separadas("BY")) * escala

                        Dim letra2 As String
                        Dim fntsVBig1, fntsVSmall1, fntcVBig1, fntcVSmall1 As Double
                        Dim fntc1, fnts1 As Integer

                        letra2 = "Arial"

                        fntsVBig1 = 18 * Width_Object / 119.750000536442
                        fntsVSmall1 = 9 * Width_Object / 119.750000536442

                        fntcVBig1 = 18 * Length_Object / 119.750000536442
                        fntcVSmall1 = 9 * Length_Object / 119.750000536442

                        ' Only the bold size, from factor 18, is applied to the label. It is the
                        ' average over both display sides and is kept at 1 or more.
                        fnts1 = Math.Round((fntsVBig1 + fntcVBig1) / 2, 0, MidpointRounding.AwayFromZero)
                        If fnts1 < 1 Then fnts1 = 1

                        fntc1 = Math.Round((fntsVSmall1 + fntcVSmall1) / 2, 0, MidpointRounding.AwayFromZero)
                        If fntc1 < 1 Then fntc1 = 1

                        Dim name_font_Big1, name_font_small1 As Font
                        name_font_Big1 = New Font(letra2, fnts1, FontStyle.Bold)
                        name_font_small1 = New Font(letra2, fntc1, FontStyle.Regular)

                        Dim Contador_Peca_Key As WindowsControlLibrary1.RotatingLabel

                        Contador_Peca_Key = New WindowsControlLibrary1.RotatingLabel()
                        Contador_Peca_Key.Name = "GLabel_" & Me.Controls.Count.ToString
                        Contador_Peca_Key.Parent = Me
                        Contador_Peca_Key.AutoSize = False
                        Contador_Peca_Key.BackColor = Color.Empty

                        ' When Avanco_Chapa is on, every reference label uses Cor_OF. Otherwise
                        ' only the group whose key equals Current_X is coloured, and all other
                        ' groups are greyed.
                        If My.Settings.Avanco_Chapa = True Then
                            Contador_Peca_Key.ForeColor = Cor_OF
                        Else
                            If Current_X = key Then Contador_Peca_Key.ForeColor = Cor_OF Else Contador_Peca_Key.ForeColor = Color.LightGray

                        End If
                        Contador_Peca_Key.Text = text_Reference & obj_str.ToString & "/" & text_Piece.ToString


                        text_size = g.MeasureString(text_Reference & obj_str.ToString & "/" & text_Piece.ToString, name_font_Big1)

                        ' Elements taller than they are wide get text turned 270 degrees. The
                        ' label's Height takes the measured text width and its Width the text
                        ' height. Either way, the label is centred on the element's middle.
                        If real_width > real_length Then

                            Contador_Peca_Key.rotationAngle = 270
                            Contador_Peca_Key.Height = text_size.Width
                            Contador_Peca_Key.Width = text_size.Height
                            'sentido contrário ao relógio
                            Contador_Peca_Key.Location = New Point(ox + (ox2 - ox) / 2 - text_size.Height / 2, oy1 + _
                                                                   (oy - oy1) / 2 - text_size.Width / 2)
                        Else
                            Contador_Peca_Key.rotationAngle = 0
                            Contador_Peca_Key.Height = text_size.Height
                            Contador_Peca_Key.Width = text_size.Width
                            Contador_Peca_Key.Location = New Point(ox + (ox2 - ox) / 2 - text_size.Width / 2, oy1 + (oy - _
                                                                   oy1) / 2 - text_size.Height / 2)
                        End If
                        Contador_Peca_Key.Font = name_font_Big1

                        Me.Controls.Add(Contador_Peca_Key)
                        Contador_Peca_Key.BringToFront()

                        Dim subKey As Collection
                        ' Dimension labels are drawn only on the first pass over an X_Key, while
                        ' cont_Pieces is 1. Each sub-group then contributes one pair of labels,
                        ' taken from the first item of its first entry. Later passes of the
                        ' element loop would otherwise repeat them.
                        For Each subKey In Grid_V_In_X(key).Item(X_Key)
                            If cont_Pieces < 2 Then

                                Dim Bar_Tx, Bar_Bx, Bar_Ty, Bar_By As Integer

                                Bar_Tx = subKey(1).Item(1).getTx
                                Bar_Bx = subKey(1).Item(1).getBx
                                Bar_Ty = subKey(1).Item(1).getTy
                                Bar_By = subKey(1).Item(1).getBy

                                ' Bar_start_Y comes from Ty. When Ty is below By in sheet units,
                                ' it is the lower edge on screen after the flip.
                                Bar_start_Y = (Piece_Width_Glass - Bar_Ty) * escala
                                bar_end_Y = (Piece_Width_Glass - Bar_By) * escala
                                Bar_start_X = Bar_Tx * escala
                                bar_end_X = Bar_Bx * escala

                                Dim width_x, heigth_y As Integer
                                width_x = (bar_end_X - Bar_start_X) * escala
                                heigth_y = (bar_end_Y - Bar_start_Y) * escala

                                Dim real_length_10, real_width_10 As Double
                                real_length_10 = Bar_Bx - Bar_Tx
                                real_width_10 = Bar_By - Bar_Ty

                                'This is a Rotating label class, that allows to change the direction
                                'Adicinar X
                                Dim real_length_X, real_width_X, length_Bar_X, width_Bar_X As Double

                                real_length_X = (Bar_Bx - Bar_Tx) * escala

                                real_width_X = (Bar_By - Bar_Ty) * escala

                                length_Bar_X = Bar_Bx - Bar_Tx
                                width_Bar_X = Bar_By - Bar_Ty

                                Dim x_pos, y_pos, x_size, y_size As Double

                                x_pos = Bar_Tx * escala
                                x_size = Bar_Bx * escala
                                y_pos = (Piece_Width_Glass - Bar_Ty) * escala
                                y_size = (Piece_Width_Glass - Bar_By) * escala

                                Dim fntsVBig2, fntsVSmall2, fntcVBig2, fntcVSmall2 As Double
                                Dim fntc3, fnts3 As Integer

                                Dim letra3 As String

                                letra3 = "Arial"

                                ' The dimension fonts use factors 18 and 12 over the bar's display
                                ' sides. Only the smaller, regular size is assigned to the labels.
                                fntsVBig2 = 18 * real_width_X / 119.750000536442
                                fntsVSmall2 = 12 * real_width_X / 119.750000536442


                                fntcVBig2 = 18 * real_length_X / 119.750000536442
                                fntcVSmall2 = 12 * real_length_X / 119.750000536442

                                fnts3 = Math.Round((fntsVBig2 + fntcVBig2) / 2, 0, MidpointRounding.AwayFromZero)
                                If fnts3 < 1 Then fnts3 = 1

                                fntc3 = Math.Round((fntsVSmall2 + fntcVSmall2) / 2, 0, MidpointRounding.AwayFromZero)
                                If fntc3 < 1 Then fntc3 = 1

                                Dim name_font_X_Big3, name_font_X_small3 As Font

                                name_font_X_Big3 = New Font(letra3, fnts3, FontStyle.Bold)
                                name_font_X_small3 = New Font(letra3, fntc3, FontStyle.Regular)

                                Dim Contador_Altura As WindowsControlLibrary1.RotatingLabel
                                Contador_Altura = New WindowsControlLibrary1.RotatingLabel()

                                ' With Mostra_Medidas off, the height label is created but never
                                ' given a parent, so nothing is shown.
                                If Mostra_Medidas = True Then

                                    Contador_Altura.Name = "GLabel_" & Me.Controls.Count.ToString
                                    Contador_Altura.Parent = Me
                                    Contador_Altura.AutoSize = False

                                    If My.Settings.Avanco_Chapa = True Then
                                        Contador_Altura.ForeColor = Cor_Medidas
                                    Else
                                        If Current_X = key Then Contador_Altura.ForeColor = Cor_Medidas Else Contador_Altura.ForeColor = Color.LightGray

                                    End If

                                    ' The height label shows the bar's height in sheet units, By
                                    ' minus Ty, turned 270 degrees. Its Height and Width take the
                                    ' measured text's width and height so that the turned text
                                    ' fits.
                                    Contador_Altura.Text = real_width_10

                                    Contador_Altura.rotationAngle = 270
                                    Contador_Altura.Font = name_font_X_small3

                                    Dim sizeMedidas1 As SizeF
                                    sizeMedidas1 = g.MeasureString(real_width_10.ToString, name_font_X_small3)

                                    ' The height label sits two pixels in from the bar's left edge
                                    ' and is centred vertically between the bar's two y edges.
                                    Contador_Altura.Location = New Point(Bar_start_X + 2, Bar_start_Y + (bar_end_Y - _
                                                                         Bar_start_Y) / 2 - sizeMedidas1.Width / 2)

                                    Contador_Altura.Height = sizeMedidas1.Width
                                    Contador_Altura.Width = sizeMedidas1.Height

                                    Me.Controls.Add(Contador_Altura)
                                    Contador_Altura.BringToFront()

                                    'Adicinar X
                                    Dim real_length_number_X, real_width_number_X, length_Bar_N, width_Bar_N As Double

                                    real_length_number_X = (Bar_Bx - Bar_Tx) * escala

                                    real_width_number_X = (Bar_By - Bar_Ty) * escala

                                    length_Bar_N = Bar_Bx - Bar_Tx
                                    width_Bar_N = Bar_By - Bar_Ty

                                    Dim x_pos_Number_X, y_pos_Number_X, x_size_Number_X, y_size_Number_X As Double

                                    x_pos_Number_X = Bar_Tx * escala
                                    x_size_Number_X = Bar_Bx * escala
                                    y_pos_Number_X = (Piece_Width_Glass - Bar_Ty) * escala
                                    y_size_Number_X = (Piece_Width_Glass - Bar_By) * escala

                                    Dim fntsVBig4, fntsVSmall4, fntcVBig4, fntcVSmall4 As Double
                                    Dim fntc5, fnts5 As Integer
                                    Dim letra5 As String

                                    letra5 = "Arial"

                                    fntsVBig4 = 18 * real_width_number_X / 119.750000536442
                                    fntsVSmall4 = 12 * real_width_number_X / 119.750000536442


                                    fntcVBig4 = 18 * real_length_number_X / 119.750000536442
                                    fntcVSmall4 = 12 * real_length_number_X / 119.750000536442

                                    fnts5 = Math.Round((fntsVBig4 + fntcVBig4) / 2, 0, MidpointRounding.AwayFromZero)
                                    If fnts5 < 1 Then fnts5 = 1

                                    fntc5 = Math.Round((fntsVSmall4 + fntcVSmall4) / 2, 0, MidpointRounding.AwayFromZero)
                                    If fntc5 < 1 Then fntc5 = 1

                                    Dim name_font_X_Big5, name_font_X_small5 As Font

                                    name_font_X_Big5 = New Font(letra5, fnts5, FontStyle.Bold)
                                    name_font_X_small5 = New Font(letra5, fntc5, FontStyle.Regular)


                                    Dim Contador_Largura As WindowsControlLibrary1.RotatingLabel
                                    Contador_Largura = New WindowsControlLibrary1.RotatingLabel()
                                    Contador_Largura.Parent = Me
                                    Contador_Largura.Name = "GLabel_" & Me.Controls.Count.ToString
                                    Contador_Largura.AutoSize = False
                                    If My.Settings.Avanco_Chapa = True Then
                                        Contador_Largura.ForeColor = Cor_Medidas
                                    Else
                                        If Current_X = key Then Contador_Largura.ForeColor = Cor_Medidas Else Contador_Largura.ForeColor = Color.LightGray

                                    End If
                                    ' The width label shows Bx minus Tx in sheet units, unrotated.
                                    ' It is centred horizontally and placed so that its bottom
                                    ' lies one pixel above Bar_start_Y.
                                    Contador_Largura.Text = real_length_10.ToString

                                    Contador_Largura.rotationAngle = 0
                                    Contador_Largura.Font = name_font_X_small5
                                    Dim size_Largura As SizeF
                                    size_Largura = g.MeasureString(real_length_10.ToString, name_font_X_small5)

                                    Contador_Largura.Location = New Point(Bar_start_X + (bar_end_X - Bar_start_X) / 2 - _
                                                                          size_Largura.Width / 2, Bar_start_Y - size_Largura.Height - 1)
                                    Contador_Largura.Height = size_Largura.Height
                                    Contador_Largura.Width = size_Largura.Width

                                    Me.Controls.Add(Contador_Largura)
                                    Contador_Largura.BringToFront()

                                End If
                            End If
                        Next
                    Next


                Next

            End If

        Next

        ' The pens and the Graphics object belong to this call and are released here. The bitmap
        ' itself is handed on, not disposed.
        Mypen_red.Dispose()
        Mypen_white.Dispose()
        g.Dispose()

        ' Mostra_Imagem receives the finished bitmap only after the Graphics object is disposed,
        ' so all drawing is complete when it is shown.
        Mostra_Imagem(pic)

        ' Shows the sheet position as 1-based over the total, so the second of five used sheets
        ' reads 2/5.
        lblchapa.Text = (curentSheet + 1).ToString & "/" & NoUsedSheets.ToString

    End Sub


End Class
