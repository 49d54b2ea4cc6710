-- Test data for ConfAtOrders: production orders (DOCUMENTO_CB), their lines (DOCUMENTO_LN) and the
-- lines' work rows (DOCUMENTO_WORK_LN, _2, _3). Barcodes are kept with their asterisks.
-- Automatic orders (TIPO_DOC 3): 1 open with two lines (the first executing), 2 open and newest
-- with one line, 3 newer still but ready.
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (1, 'OF-3001', '*OF3001*', 3, '2026-12-01', 0, 1);
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (2, 'OF-3002', '*OF3002*', 3, '2026-12-03', 0, 0);
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (3, 'OF-3000', '*OF3000*', 3, '2026-12-05', 1, 0);
-- Manual orders (TIPO_DOC 4 and 5), and an open order of another type (2) that no list shows.
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (4, 'OM-4001', '*OM4001*', 4, '2026-12-02', 0, 0);
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (5, 'OM-5001', '*OM5001*', 5, '2026-12-04', 0, 0);
INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (6, 'FT-2001', '*FT2001*', 2, '2026-12-06', 0, 0);

INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Descricao, Quantidade, Largura, Altura, CBarras, Pronto, Executing) VALUES (1, 1, 'Float 4 mm', 2, 1000, 500, '*L3001-1*', 0, 1);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Descricao, Quantidade, Largura, Altura, CBarras, Pronto, Executing) VALUES (2, 1, 'Float 6 mm', 1, 800, 600, '*L3001-2*', 0, 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Descricao, Quantidade, Largura, Altura, CBarras, Pronto, Executing) VALUES (3, 2, 'Laminado 4+4', 3, 1200, 900, '*L3002-1*', 0, 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Descricao, Quantidade, Largura, Altura, CBarras, Pronto, Executing) VALUES (4, 2, 'Laminado 5+5', 1, 700, 400, '*L3002-2*', 0, 0);
INSERT INTO DOCUMENTO_LN (Codigo_Auto, Codigo, Descricao, Quantidade, Largura, Altura, CBarras, Pronto, Executing) VALUES (5, 4, 'Espelho 4 mm', 1, 500, 500, '*L4001-1*', 0, 0);

-- Line 1 has a row in each work table (executing), line 2 and line 3 one each.
INSERT INTO DOCUMENTO_WORK_LN (CodAuto, CodigoCB, Codwork, CodLinhaDocumento, Pronto, Executing) VALUES (1, 1, 'Lapidar', 1, 0, 1);
INSERT INTO DOCUMENTO_WORK_LN_2 (CodAuto, CodigoCB, Codwork, CodLinhaDocumento, Pronto, Executing) VALUES (1, 1, 'Furar', 1, 0, 1);
INSERT INTO DOCUMENTO_WORK_LN_3 (CodAuto, CodigoCB, Codwork, CodLinhaDocumento, Pronto, Executing) VALUES (1, 1, 'Temperar', 1, 0, 1);
INSERT INTO DOCUMENTO_WORK_LN (CodAuto, CodigoCB, Codwork, CodLinhaDocumento, Pronto, Executing) VALUES (2, 1, 'Lapidar', 2, 0, 0);
INSERT INTO DOCUMENTO_WORK_LN_2 (CodAuto, CodigoCB, Codwork, CodLinhaDocumento, Pronto, Executing) VALUES (2, 2, 'Furar', 3, 0, 0);
