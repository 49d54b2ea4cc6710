-- Test data for OptiviewTests (with Lote.sql, whose product VD4 and shape 1 it uses): lot 4
-- (optimised, not cut) of three sheets of 3210 x 2250 (3150 x 2190 with 60 mm trims), cut from
-- the left: four plain 1200 x 800 pieces of line G-0020-1/1 and one 800 x 600 piece with a hole.
INSERT INTO LOTES_CB (Cod_Lote, Data, Optz, Cod_Produto, Cortado) VALUES (4, '2026-12-03', 1, 'VD4', 0);
INSERT INTO LOTES_LN (Cod_Lote, Cod_OP, Cod_Linha, Med_X, Med_Y, Quantidade, CodForma, Quant_Seguranca) VALUES (4, 'G-0020-1', '1', 12000, 8000, 4, '0', 0);
INSERT INTO LOTES_LN (Cod_Lote, Cod_OP, Cod_Linha, Med_X, Med_Y, Quantidade, CodForma, Quant_Seguranca) VALUES (4, 'G-0021-1', '1', 8000, 6000, 1, '1', 0);

INSERT INTO Optimizacoes (ID_Lote, Rendimento_Global, N_Chapas, N_Total_Vidros) VALUES ('4', 20.87, 3, 5);
INSERT INTO SheetInfo (ID_Sheet_Info, ID_Lote, Num, lngSheetIndex, length, width, dblCoveredSurface, intNoCuttings, intNoPieces, intNoWastes, cnc, EsbX, EsbY)
VALUES (11, '4', 1, 0, 3150, 2190, 27.83, 3, 2, 2, 'L0C1200L1C800L1C800', 60, 60);
INSERT INTO SheetInfo (ID_Sheet_Info, ID_Lote, Num, lngSheetIndex, length, width, dblCoveredSurface, intNoCuttings, intNoPieces, intNoWastes, cnc, EsbX, EsbY)
VALUES (12, '4', 2, 1, 3150, 2190, 20.87, 4, 2, 3, 'L0C1200L1C800L0C800L1C600', 60, 60);
INSERT INTO SheetInfo (ID_Sheet_Info, ID_Lote, Num, lngSheetIndex, length, width, dblCoveredSurface, intNoCuttings, intNoPieces, intNoWastes, cnc, EsbX, EsbY)
VALUES (13, '4', 3, 2, 3150, 2190, 13.92, 2, 1, 2, 'L0C1200L1C800', 60, 60);

INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (11, 11, 11, 0, 0, 1200, 800, 0, 0);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (12, 11, 12, 0, 800, 1200, 1600, 0, 1);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (13, 12, 13, 0, 0, 1200, 800, 0, 2);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (14, 12, 14, 1200, 0, 2000, 600, 1, 4);
INSERT INTO Piece (ID_Piece, Id_SheetInfo, Num, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex) VALUES (15, 13, 15, 0, 0, 1200, 800, 0, 3);

INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (11, 1, '4', 1, 1200, 0, 1200, 2190, 4, 11);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (12, 2, '4', 1, 0, 800, 1200, 800, 4, 11);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (13, 3, '4', 1, 0, 1600, 1200, 1600, 4, 11);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (14, 1, '4', 2, 1200, 0, 1200, 2190, 4, 12);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (15, 2, '4', 2, 0, 800, 1200, 800, 4, 12);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (16, 3, '4', 2, 2000, 0, 2000, 2190, 4, 12);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (17, 4, '4', 2, 1200, 600, 2000, 600, 4, 12);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (18, 1, '4', 3, 1200, 0, 1200, 2190, 4, 13);
INSERT INTO Cut (ID_Cut, Num, ID_Lote, Sheet, TopX, TopY, BottomX, BottomY, Thickness, Id_Sheet_Info) VALUES (19, 2, '4', 3, 0, 800, 1200, 800, 4, 13);

INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (11, 1, 0, 1600, 1200, 2190, 11);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (12, 2, 1200, 0, 3150, 2190, 11);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (13, 1, 0, 800, 1200, 2190, 12);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (14, 2, 1200, 600, 2000, 2190, 12);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (15, 3, 2000, 0, 3150, 2190, 12);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (16, 1, 0, 800, 1200, 2190, 13);
INSERT INTO Waste (Id_Waste, Num, TopX, TopY, BottomX, BottomY, Id_Sheet_Info) VALUES (17, 2, 1200, 0, 3150, 2190, 13);
