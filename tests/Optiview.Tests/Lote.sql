-- Test data: product VD4 in stock, lot 1 (optimised, not cut) of two sheets of 3210 x 2250
-- (3150 x 2190 with 60 mm trims), lot 2 already cut, lot 3 not optimised.
INSERT INTO PRODUTOS (Codigo, Descricao, Espessura, Desperdicio, Desperdicio_X, Desperdicio_Y, Armazem, Med_X, Med_Y, Existencias, Existen_Dispon)
VALUES ('VD4', 'Float incolor 4 mm', 4, 1, 1000, 900, 'Armazém Chapa', 3210, 2250, 10, 10);

INSERT INTO LOTES_CB (Cod_Lote, Data, Optz, Cod_Produto, Cortado) VALUES (1, '2026-12-01', 1, 'VD4', 0);
INSERT INTO LOTES_CB (Cod_Lote, Data, Optz, Cod_Produto, Cortado) VALUES (2, '2026-11-20', 1, 'VD4', 1);
INSERT INTO LOTES_CB (Cod_Lote, Data, Optz, Cod_Produto, Cortado) VALUES (3, '2026-12-02', 0, 'VD4', 0);

-- Three plain 1000 x 500 pieces of line 1 of order G-0012-1, one 800 x 600 piece with a hole.
INSERT INTO LOTES_LN (Cod_Lote, Cod_OP, Cod_Linha, Med_X, Med_Y, Quantidade, CodForma, Quant_Seguranca) VALUES (1, 'G-0012-1', '1', 10000, 5000, 3, '0', 0);
INSERT INTO LOTES_LN (Cod_Lote, Cod_OP, Cod_Linha, Med_X, Med_Y, Quantidade, CodForma, Quant_Seguranca) VALUES (1, 'G-0013-1', '1', 8000, 6000, 1, '1', 0);
INSERT INTO TABELA_MOLDES_CB (Codigo_Auto, Descricao, CodForma, MrgTop, MrgBot, MrgEsq, MrgDir, Diametro, Raio, Altura, AltEsq, AltDir, Base, AnguloEnt, AnguloSai)
VALUES (1, 'Furo', 1, 200, 200, 300, 300, 200, 100, 600, 600, 600, 800, 0, 0);

INSERT INTO Optimizacoes (ID_Lote, Rendimento_Global, N_Chapas, N_Total_Vidros) VALUES ('1', 18.2, 2, 4);
INSERT INTO SheetInfo (ID_Sheet_Info, ID_Lote, Num, lngSheetIndex, length, width, dblCoveredSurface, intNoCuttings, intNoPieces, intNoWastes, cnc, EsbX, EsbY)
VALUES (1, '1', 1, 0, 3150, 2190, 21.46, 4, 3, 2, 'L0C2000L1C500L0C1000L1C600', 60, 60);
INSERT INTO SheetInfo (ID_Sheet_Info, ID_Lote, Num, lngSheetIndex, length, width, dblCoveredSurface, intNoCuttings, intNoPieces, intNoWastes, cnc, EsbX, EsbY)
VALUES (2, '1', 2, 1, 3150, 2190, 7.25, 2, 1, 2, 'L0C1000L1C500', 60, 60);

INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (1, 1, 1, 2000, 0, 3000, 500, 0, 0);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (2, 1, 2, 2000, 500, 3000, 1000, 0, 1);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (3, 1, 3, 1000, 0, 1800, 600, 1, 3);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (4, 2, 4, 0, 0, 1000, 500, 0, 2);

-- Sheet 1 is cut from the right: full-width cuts at 2000 and 1000.
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (1, 1, '1', 1, 2000, 0, 2000, 2190, 4, 1);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (2, 2, '1', 1, 2000, 500, 3000, 500, 4, 1);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (3, 3, '1', 1, 1000, 0, 1000, 2190, 4, 1);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (4, 4, '1', 1, 1000, 600, 1800, 600, 4, 1);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (5, 1, '1', 2, 1000, 0, 1000, 2190, 4, 2);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (6, 2, '1', 2, 0, 500, 1000, 500, 4, 2);

INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (1, 1, 0, 0, 1000, 2190, 1);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (2, 2, 2000, 1000, 3150, 2190, 1);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (3, 1, 1000, 0, 3150, 2190, 2);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (4, 2, 0, 500, 1000, 1300, 2);
