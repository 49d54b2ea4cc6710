-- Test data: two cutting machines on the shop's lines, the Intermac one the default (Predefinicao = 1).
INSERT INTO FABRICANTES_MAQUINAS (Codigo_Auto, Descricao) VALUES (1, 'Intermac');
INSERT INTO FABRICANTES_MAQUINAS (Codigo_Auto, Descricao) VALUES (2, 'Turomas');

INSERT INTO MAQUINAS (Codigo_Auto, Codigo_Fabricante, Modelo, Comunicacao, Max_Chapa_X, Max_Chapa_Y, N_Niveis, Posicao_Chapa)
VALUES (1, 1, 'Intermac', 'Ficheiro', 6000, 3210, 1, 'Esquerda');
INSERT INTO MAQUINAS (Codigo_Auto, Codigo_Fabricante, Modelo, Comunicacao, Max_Chapa_X, Max_Chapa_Y, N_Niveis, Posicao_Chapa)
VALUES (2, 2, 'Turomas', 'Ficheiro', 6000, 3210, 1, 'Esquerda');

INSERT INTO LINHA_MAQUINAS (Codigo_Auto, Descricao, Fabricante, Maquina, Pasta_OPT, Predefinicao) VALUES (1, 'Mesa de corte 1', 1, 1, '', 1);
INSERT INTO LINHA_MAQUINAS (Codigo_Auto, Descricao, Fabricante, Maquina, Pasta_OPT, Predefinicao) VALUES (2, 'Mesa de corte 2', 2, 2, '', 0);
