-- Stand-in back end (stubs/Servidor), not the real service: plain seed rows of its catalog (DB_Remoto.sql tables, which every
-- carga carries) and of its own tables (tabelas.sql). Made-up data, a few rows per table.
INSERT INTO valbera_empresas VALUES (1, 'Distribuidora Norte', 'A'), (2, 'Distribuidora Sul', 'A');
INSERT INTO valbera_segmentos VALUES (10, 'Varejo', 'A'), (20, 'Atacado', 'A');
INSERT INTO valbera_representantes VALUES (501, 'Carlos Mendes', 'A'), (502, 'Ana Paula Lima', 'A');
INSERT INTO valbera_cliente VALUES
  (1001, 'Mercado Bom Preço Ltda', 'Bom Preço', '01310-000', 'Bela Vista', 'São Paulo', 'SP', '12.345.678/0001-90', '111.222.333.444', '(11) 3333-1001', 'J', 'MERCADO', 15000, 'A-1001', '2030-12-31', 'A', 'Av. Paulista, 1000', 'N', 0),
  (1002, 'Farmácia Saúde Total Ltda', 'Saúde Total', '13010-000', 'Centro', 'Campinas', 'SP', '23.456.789/0001-01', '222.333.444.555', '(19) 3333-1002', 'J', 'FARMACIA', 8000, 'A-1002', '2030-12-31', 'A', 'Rua Barão de Jaguara, 250', 'N', 0),
  (1003, 'Atacadão do Vale Comércio S.A.', 'Atacadão do Vale', '12200-000', 'Jardim Satélite', 'São José dos Campos', 'SP', '34.567.890/0001-12', '333.444.555.666', '(12) 3333-1003', 'J', 'ATACADO', 50000, 'A-1003', '2030-12-31', 'A', 'Rod. Presidente Dutra, km 150', 'N', 0.02),
  (1004, 'Empório Curitibano Ltda', 'Empório Curitibano', '80010-000', 'Centro', 'Curitiba', 'PR', '45.678.901/0001-23', '444.555.666.777', '(41) 3333-1004', 'J', 'MERCADO', 12000, 'A-1004', '2030-12-31', 'A', 'Rua XV de Novembro, 700', 'S', 0);
INSERT INTO valbera_clienterep VALUES (1001, 501, 10, 'A'), (1002, 501, 10, 'A'), (1003, 502, 20, 'A'), (1004, 502, 10, 'A');
INSERT INTO valbera_tabelapreco VALUES (1, 'Tabela Varejo Norte', 'A', 1), (2, 'Tabela Atacado Norte', 'A', 1), (3, 'Tabela Varejo Sul', 'A', 2);
INSERT INTO valbera_tabprecocliente VALUES (1, 1001, 'S', 'A'), (2, 1001, 'N', 'A'), (1, 1002, 'S', 'A'), (2, 1003, 'S', 'A'), (3, 1004, 'S', 'A'), (3, 1001, 'N', 'A');
INSERT INTO valbera_formapgto VALUES (1, 'Boleto bancário', 100, 'A'), (2, 'Depósito', 50, 'A'), (3, 'Cheque', 200, 'A');
INSERT INTO valbera_formapgtoempresas VALUES (1, 1, 'A'), (2, 1, 'A'), (1, 2, 'A'), (3, 2, 'A');
INSERT INTO valbera_condicaopgto VALUES (1, 'À vista', 'A', 'Pagamento na entrega, 2% de desconto no preço.'),
  (2, '30 dias', 'A', 'Pagamento em 30 dias da emissão da nota.'), (3, '30/60 dias', 'A', 'Duas parcelas, 30 e 60 dias, acréscimo de 3%.');
INSERT INTO valbera_formapgtoprazo VALUES (1, 1, 'A'), (1, 2, 'A'), (1, 3, 'A'), (2, 1, 'A'), (3, 2, 'A'), (3, 3, 'A');
INSERT INTO valbera_condicaopgtocliente VALUES (1001, 1, 0, 'N', 'A'), (1001, 2, 0, 'S', 'A'), (1001, 3, 300, 'N', 'A'), (1002, 1, 0, 'S', 'A'),
  (1002, 2, 0, 'N', 'A'), (1003, 2, 0, 'S', 'A'), (1003, 3, 500, 'N', 'A'), (1004, 1, 0, 'N', 'A'), (1004, 2, 0, 'S', 'A');
INSERT INTO valbera_condicaopgtotabelapreco VALUES (1, 1, 1, 50, -2, 'A'), (1, 1, 2, 100, 0, 'A'), (1, 1, 3, 150, 3, 'A'), (1, 2, 1, 300, -2, 'A'),
  (1, 2, 2, 500, 0, 'A'), (1, 2, 3, 500, 3, 'A'), (2, 3, 1, 50, -2, 'A'), (2, 3, 2, 100, 0, 'A'), (2, 3, 3, 150, 3, 'A');
INSERT INTO valbera_fornecedor VALUES (10, 'Alimentos da Serra S.A.', 'Alimentos Serra', 'A'), (11, 'Bebidas do Vale Ltda', 'Bebidas Vale', 'A'),
  (12, 'Higiene e Lar Indústria Ltda', 'Higiene Lar', 'A');
INSERT INTO valbera_categorias VALUES ('ALIMENTOS', 'A'), ('BEBIDAS', 'A'), ('HIGIENE', 'A'), ('LIMPEZA', 'A');
INSERT INTO valbera_produtos VALUES
  (2001, 1, 'Arroz branco tipo 1, pacote de 5 kg', 'ARROZ TIPO 1 5KG', '2023-01-10', 10, 'ALIMENTOS', '7891000000011', 'N'),
  (2002, 1, 'Feijão carioca tipo 1, pacote de 1 kg', 'FEIJAO CARIOCA 1KG', '2023-01-10', 10, 'ALIMENTOS', '7891000000028', 'S'),
  (2003, 2, 'Café torrado e moído, pacote de 500 g', 'CAFE TORRADO 500G', '2023-02-15', 10, 'ALIMENTOS', '7891000000035', 'N'),
  (2004, 3, 'Refrigerante de guaraná, garrafa de 2 l', 'REFRIGERANTE GUARANA 2L', '2023-03-01', 11, 'BEBIDAS', '7891000000042', 'N'),
  (2005, 3, 'Água mineral sem gás, garrafa de 1,5 l', 'AGUA MINERAL 1,5L', '2023-03-01', 11, 'BEBIDAS', '7891000000059', 'S'),
  (2006, 4, 'Sabonete em barra, 90 g', 'SABONETE 90G', '2023-04-20', 12, 'HIGIENE', '7891000000066', 'N'),
  (2007, 4, 'Creme dental, 90 g', 'CREME DENTAL 90G', '2023-04-20', 12, 'HIGIENE', '7891000000073', 'N'),
  (2008, 5, 'Detergente líquido, 500 ml', 'DETERGENTE 500ML', '2023-05-05', 12, 'LIMPEZA', '7891000000080', 'N');
INSERT INTO valbera_prodembalagem VALUES (2001, 1, 'UN', 'A'), (2001, 6, 'FD', 'A'), (2002, 1, 'UN', 'A'), (2002, 10, 'FD', 'A'), (2003, 1, 'UN', 'A'),
  (2004, 1, 'UN', 'A'), (2004, 6, 'CX', 'A'), (2005, 1, 'UN', 'A'), (2005, 12, 'CX', 'A'), (2006, 12, 'CX', 'A'), (2007, 12, 'CX', 'A'), (2008, 24, 'CX', 'A');
-- qtde_est is this server's stock in packages: Pedido_Fecha serves from it (2007 has none, 2003 only a few).
INSERT INTO valbera_prodempresa VALUES (2001, 1, 1, 500, 'N', 'A'), (2001, 6, 1, 80, 'N', 'A'), (2002, 1, 1, 400, 'N', 'A'), (2002, 10, 1, 40, 'N', 'A'),
  (2003, 1, 1, 5, 'N', 'A'), (2004, 1, 1, 300, 'N', 'A'), (2004, 6, 1, 60, 'N', 'A'), (2005, 1, 1, 600, 'N', 'A'), (2005, 12, 1, 50, 'N', 'A'),
  (2006, 12, 1, 30, 'N', 'A'), (2007, 12, 1, 0, 'N', 'A'), (2008, 24, 1, 20, 'N', 'A'), (2001, 1, 2, 200, 'N', 'A'), (2003, 1, 2, 100, 'N', 'A'),
  (2004, 1, 2, 150, 'N', 'A'), (2006, 12, 2, 40, 'N', 'A'), (2008, 24, 2, 25, 'N', 'A');
INSERT INTO valbera_prodsegmento VALUES (2001, 1, 10, 0.5, 0, 'A'), (2004, 6, 20, 2.0, 0, 'A'), (2006, 12, 10, 0, 1.2, 'A'), (2003, 1, 10, 0.8, 0, 'A');
INSERT INTO valbera_tabpreco_preco VALUES
  (2001, 1, 1, 24.90, 'A'), (2001, 6, 1, 142.00, 'A'), (2002, 1, 1, 8.50, 'A'), (2002, 10, 1, 80.00, 'A'), (2003, 1, 1, 16.90, 'A'),
  (2004, 1, 1, 7.99, 'A'), (2004, 6, 1, 45.00, 'A'), (2005, 1, 1, 2.50, 'A'), (2005, 12, 1, 27.00, 'A'), (2006, 12, 1, 18.00, 'A'),
  (2007, 12, 1, 36.00, 'A'), (2008, 24, 1, 52.80, 'A'),
  (2001, 6, 2, 135.00, 'A'), (2002, 10, 2, 76.00, 'A'), (2004, 6, 2, 42.00, 'A'), (2005, 12, 2, 25.50, 'A'), (2006, 12, 2, 17.00, 'A'), (2008, 24, 2, 50.00, 'A'),
  (2001, 1, 3, 25.50, 'A'), (2003, 1, 3, 17.50, 'A'), (2004, 1, 3, 8.20, 'A'), (2006, 12, 3, 18.60, 'A'), (2008, 24, 3, 54.00, 'A');
-- ST of the drinks and the detergent: one rule per product and price table.
INSERT INTO valbera_st VALUES
  (1, 1, 2004, 12.5, 'A', 0, 0, 'N', 1, 'SP', 'B', 40, 12, 0, 'N', 0, 18, 0),
  (1, 2, 2004, 12.5, 'A', 0, 0, 'N', 1, 'SP', 'B', 40, 12, 0, 'N', 0, 18, 0),
  (1, 1, 2005, 10.0, 'A', 0, 0, 'N', 2, 'SP', 'L', 35, 12, 0, 'N', 0, 18, 0),
  (1, 2, 2005, 10.0, 'A', 0, 0, 'N', 2, 'SP', 'L', 35, 12, 0, 'N', 0, 18, 0),
  (1, 1, 2008, 8.0, 'A', 18, 40, 'S', 3, 'SP', 'B', 0, 12, 0, 'N', 0, 18, 0),
  (2, 3, 2004, 11.0, 'A', 0, 0, 'N', 1, 'PR', 'B', 40, 12, 10, 'S', 12, 18, 0);
INSERT INTO valbera_aplicarst VALUES (1, 'SP', 'B'), (2, 'PR', 'B');
-- ST per client: 1002 is exempt from the soda's ST on table 1 (its own row takes the place of the table's rule).
INSERT INTO valbera_stcliente VALUES (2004, 1002, 1, 0, 'A');
-- Combos (casadinhas): 1 for every client, 2 only for client 1002; client 1004 takes no combos (bloqbonifprod 'S').
INSERT INTO valbera_casadinha VALUES (1, 'Q', 'A', 'T'), (2, 'Q', 'A', 'S');
INSERT INTO valbera_casadinhaempresa VALUES (1, 1, 'A', 10), (2, 1, 'A', 10);
INSERT INTO valbera_casadinhapro VALUES (2004, 6, 1, 5, 0, 'S', '2020-01-01', '2099-12-31', 'A'), (2001, 6, 1, 5, 0, 'S', '2020-01-01', '2099-12-31', 'A'),
  (2006, 12, 2, 3, 0, 'N', '2020-01-01', '2099-12-31', 'A');
INSERT INTO valbera_casadinhapre VALUES (1, 2005, 12, 1, '2020-01-01', '2099-12-31', 'A'), (1, 2002, 1, 2, '2020-01-01', '2099-12-31', 'A'),
  (2, 2007, 12, 1, '2020-01-01', '2099-12-31', 'A');
INSERT INTO valbera_casadinhacli VALUES (2, 1002);
-- Progressive discount of the water (company 1): from 10 units 3%, from 30 boxes 5%.
INSERT INTO valbera_descontoprogressivo VALUES (2005, 1, 1, 10, 3, 'A'), (2005, 12, 1, 30, 5, 'A');
INSERT INTO valbera_bloqprodutoscfg VALUES (1, 'Produto bloqueado para este cliente: aguardando liberação do fornecedor.');
INSERT INTO valbera_bloqprodutos VALUES (1, 2008, 1004);
INSERT INTO valbera_mixideal VALUES (2001, 'MERCADO', 'A'), (2002, 'MERCADO', 'A'), (2006, 'FARMACIA', 'A'), (2007, 'FARMACIA', 'A');
INSERT INTO valbera_statuspe VALUES ('0', 'Aguardando transmissão'), ('1', 'Transmitido'), ('2', 'Retornado'), ('3', 'Falha na transmissão'),
  ('E', 'Em digitação'), ('F', 'Finalizado');
INSERT INTO valbera_statuspedido VALUES ('P', 'Pendente'), ('F', 'Faturado'), ('T', 'Faturado parcialmente'), ('N', 'Não atendido'), ('C', 'Cancelado');
INSERT INTO valbera_titulo VALUES (1, '000123', 1001, '1', '1/2', '2024-05-02', '2024-06-01', 'A', 1250.40), (2, '000123', 1001, '1', '2/2', '2024-05-02', '2024-07-01', 'A', 1250.40),
  (3, '000140', 1002, '1', '1/1', '2024-05-10', '2024-06-09', 'A', 486.75), (4, '000151', 1003, '1', '1/3', '2024-05-20', '2024-06-19', 'A', 3320.00),
  (5, '000151', 1003, '1', '2/3', '2024-05-20', '2024-07-19', 'A', 3320.00), (6, '000162', 1004, '2', '1/1', '2024-06-01', '2024-07-01', 'A', 910.10);
INSERT INTO valbera_vocesabia VALUES (1, 'frmprincipal', 'Tecle F2 para digitar um novo pedido e F3 para gerenciar os pedidos já digitados.'),
  (2, 'frmprincipal', 'A sincronização (F4) traz preços, estoques e o retorno dos pedidos enviados.'),
  (3, 'frmPedido_Digitar', 'Tecle Ctrl+I sobre um produto para ver a foto dele.'),
  (4, 'frmPedidosGerenciar', 'Pedidos finalizados são enviados na próxima sincronização.'),
  (5, 'frmTitulos', 'Use os filtros de cliente e vencimento para achar um título em aberto.');
-- Marketing in force: LA texts, PU image + text, FU background, SP image. Images are drawn at start from descricao.
INSERT INTO valbera_marketing VALUES (1, 'Metas do mês', '2020-01-01', '2099-12-31', 'LA', 'A'), (2, 'Campanha de bebidas', '2020-01-01', '2099-12-31', 'LA', 'A'),
  (3, 'Lançamento café', '2020-01-01', '2099-12-31', 'PU', 'A'), (4, 'Semana da higiene', '2020-01-01', '2099-12-31', 'PU', 'A'),
  (5, 'Fundo da campanha', '2020-01-01', '2099-12-31', 'FU', 'A'), (6, 'Oferta água mineral', '2020-01-01', '2099-12-31', 'SP', 'A'),
  (7, 'Campanha encerrada', '2020-01-01', '2020-12-31', 'LA', 'A');
INSERT INTO valbera_marketinglapu VALUES (1, 'Meta de junho: 120 pedidos. Faltam 35!', 'LA'), (2, 'Refrigerantes com 5% de desconto na compra de 10 caixas.', 'LA'),
  (3, 'Novo café torrado 500 g já disponível na tabela de varejo.', 'PU'), (7, 'Esta campanha já terminou.', 'LA');
INSERT INTO valbera_marketingsppu VALUES
  (3, 'lancamento_cafe.png', 'Ver produto', 'Tabela de preços', '', 'http://127.0.0.1:8002/arquivos/imagens/pu/lancamento_cafe.png', 'http://127.0.0.1:8002/arquivos/imagens/pu/higiene.png', '', 'PU'),
  (4, 'higiene.png', 'Ver campanha', '', '', 'http://127.0.0.1:8002/arquivos/imagens/pu/higiene.png', '', '', 'PU'),
  (6, 'oferta_agua.png', 'Ver oferta', '', '', 'http://127.0.0.1:8002/arquivos/imagens/sp/oferta_agua.png', '', '', 'SP');
INSERT INTO valbera_marketingfu VALUES (5, 'fundo_campanha.jpg');

-- The server's own tables.
INSERT INTO srv_config VALUES ('ftp_usuario', 'suporte'), ('ftp_senha', 'suporte123'), ('ped_tempdisp', '30');
INSERT INTO srv_instrucoes VALUES (1, 'dpcbi_serv', NULL, 'update valbera_pedcab set precocorrigido = ''N'' where precocorrigido is null'),
  (2, 'dpcbi_serv', NULL, 'update valbera_config set statusvcsabia = ''A'' where statusvcsabia is null');
INSERT INTO srv_versoes VALUES ('ElnoNix', '0.9.0.0', 'N', 'Versão de testes.', 'ElnoNix-0.9.0.0.msi'), ('ElnoNix', '1.0.0.0', 'N', 'Primeira versão do ElnoNix.', 'ElnoNix-1.0.0.0.msi');
INSERT INTO srv_versao_arquivos VALUES ('ElnoNix', '0.9.0.0', 'ElnoNix-0.9.0.0.msi'), ('ElnoNix', '1.0.0.0', 'ElnoNix-1.0.0.0.msi');
-- Previous orders of licence LIC-TESTE-01 (already served), for Pedido_PegaAnteriores and Pedido_Retorno.
INSERT INTO srv_pedidos VALUES
  (5001, 'LIC-TESTE-01', 900001, '', 1, 1001, 1, '2024-05-02 09:10:00', '2024-05-02 09:30:00', '2024-05-02 09:31:00', '1', 1, 10, 501, 2, 'N', 3, 448.00, 'Entregar pela manhã', '', 'F', 'N', '2024-05-03 14:00:00', 1001, 1),
  (5002, 'LIC-TESTE-01', 900002, '', 2, 1003, 1, '2024-05-20 15:00:00', '2024-05-20 15:12:00', '2024-05-20 15:13:00', '1', 2, 20, 502, 1, 'N', 2, 1080.00, '', '', 'T', 'N', '2024-05-21 10:20:00', 1002, 1);
INSERT INTO srv_pedido_itens VALUES (5001, 2001, 'UN', 1, 10, 24.90, 0.5, 0, 24.90, 0.5, 0, 10), (5001, 2004, 'UN', 1, 12, 7.99, 0, 1.47, 7.99, 0, 1.47, 12),
  (5001, 2006, 'CX', 12, 24, 18.00, 0, 0, 18.00, 0, 0, 2),
  (5002, 2001, 'FD', 6, 30, 135.00, 0, 0, 135.00, 0, 0, 5), (5002, 2005, 'CX', 12, 120, 25.50, 0, 2.28, 25.50, 0, 2.28, 6);
