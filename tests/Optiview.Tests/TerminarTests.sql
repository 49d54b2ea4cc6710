-- Test data for Terminar, over Lote.sql: the orders of lot 1's lines (G-0012-1 and G-0013-1, line 1)
-- and one of lot 2 (G-0014-1), their lines and work steps, lot 1's supplier 7 and its stock of VD4.
UPDATE LOTES_CB SET CodFornecedor = 7 WHERE Cod_Lote = 1;
INSERT INTO LOTES_LN (Cod_Lote, Cod_OP, Cod_Linha, Med_X, Med_Y, Quantidade, CodForma, Quant_Seguranca) VALUES (2, 'G-0014-1', '1', 10000, 5000, 1, '0', 0);

INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, EXECUTING) VALUES (1, 'G-0012-1', 0);
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, EXECUTING) VALUES (2, 'G-0013-1', 0);
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, EXECUTING) VALUES (3, 'G-0014-1', 0);

-- Order 1: line 1 in the lot, line 2 not, line 3 a piece (PC); order 2: line 1; order 3 (lot 2): line 1.
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Linha, TpProd, EXECUTING) VALUES (1, 1, 1, 'VD', 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Linha, TpProd, EXECUTING) VALUES (2, 1, 2, 'VD', 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Linha, TpProd, EXECUTING) VALUES (3, 1, 3, 'PC', 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Linha, TpProd, EXECUTING) VALUES (4, 2, 1, 'VD', 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Linha, TpProd, EXECUTING) VALUES (5, 3, 1, 'VD', 0);

INSERT INTO DOCUMENTO_WORK_LN (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (1, 'CORTE', 1, 0);
INSERT INTO DOCUMENTO_WORK_LN (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (2, 'LAPIDAR', 1, 0);
INSERT INTO DOCUMENTO_WORK_LN (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (3, 'CORTE', 2, 0);
INSERT INTO DOCUMENTO_WORK_LN (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (4, 'CORTE', 4, 0);
INSERT INTO DOCUMENTO_WORK_LN (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (5, 'CORTE', 5, 0);
INSERT INTO DOCUMENTO_WORK_LN_2 (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (1, 'CORTE', 1, 0);
INSERT INTO DOCUMENTO_WORK_LN_2 (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (2, 'CORTE', 5, 0);
INSERT INTO DOCUMENTO_WORK_LN_3 (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (1, 'CORTE', 4, 0);
INSERT INTO DOCUMENTO_WORK_LN_3 (CodAuto, Codwork, CodLinhaDocumento, Pronto) VALUES (2, 'TEMPERA', 4, 0);

-- VD4 of another size in the sheet warehouse; offcuts already in stock: 1150 x 1190 and a smaller one.
INSERT INTO PRODUTOS (Codigo, Descricao, Espessura, Desperdicio, Desperdicio_X, Desperdicio_Y, Armazem, Med_X, Med_Y, Existencias, Existen_Dispon)
VALUES ('VD4', 'Float incolor 4 mm', 4, 1, 1000, 900, 'Armazém Chapa', 2550, 1605, 5, 5);
INSERT INTO PRODUTOS (Codigo, Descricao, Espessura, Desperdicio, Desperdicio_X, Desperdicio_Y, Armazem, Med_X, Med_Y, Existencias, Existen_Dispon)
VALUES ('VD4', 'Float incolor 4 mm', 4, 1, 1000, 900, 'Armazém Retalhos', 1000, 1000, 4, 4);
INSERT INTO PRODUTOS (Codigo, Descricao, Espessura, Desperdicio, Desperdicio_X, Desperdicio_Y, Armazem, Med_X, Med_Y, Existencias, Existen_Dispon)
VALUES ('VD4', 'Float incolor 4 mm', 4, 1, 1000, 900, 'Armazém Retalhos', 1150, 1190, 2, 2);

-- Supplier 7's and supplier 8's stock of the 3210 x 2250 sheet (PRODUTOS row 1).
INSERT INTO PRODUTOS_FORNECEDORES (CodAuto, CodFornecedor, CodProduto, CodPrdAuto, Stock) VALUES (1, 7, 'VD4', 1, 20);
INSERT INTO PRODUTOS_FORNECEDORES (CodAuto, CodFornecedor, CodProduto, CodPrdAuto, Stock) VALUES (2, 8, 'VD4', 1, 20);
