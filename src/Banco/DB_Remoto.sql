-- DB_Remoto.mdb: catalog and marketing of ElnoNix as a carga brings it (SQLite DDL read by the Jet stand-in and the stand-in server).
CREATE TABLE valbera_marketing (cod_marketing INTEGER NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE, inicio DATETIME, fim DATETIME,
  tipo TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE);
CREATE TABLE valbera_marketinglapu (cod_marketing INTEGER, mensagem TEXT COLLATE NOCASE, tipo TEXT COLLATE NOCASE);
CREATE TABLE valbera_marketingfu (cod_marketing INTEGER, arquivo TEXT COLLATE NOCASE);
CREATE TABLE valbera_marketingsppu (cod_marketing INTEGER, imagem TEXT COLLATE NOCASE, link1 TEXT COLLATE NOCASE, link2 TEXT COLLATE NOCASE,
  link3 TEXT COLLATE NOCASE, http_link1 TEXT COLLATE NOCASE, http_link2 TEXT COLLATE NOCASE, http_link3 TEXT COLLATE NOCASE, tipo TEXT COLLATE NOCASE);
CREATE TABLE valbera_cliente (cod_cliente INTEGER NOT NULL PRIMARY KEY, razao TEXT COLLATE NOCASE, fantasia TEXT COLLATE NOCASE,
  cep TEXT COLLATE NOCASE, bairro TEXT COLLATE NOCASE, cidade TEXT COLLATE NOCASE, uf TEXT COLLATE NOCASE, doc1 TEXT COLLATE NOCASE,
  doc2 TEXT COLLATE NOCASE, telefone TEXT COLLATE NOCASE, fisicajuridica TEXT COLLATE NOCASE, atividade TEXT COLLATE NOCASE,
  limitedecredito DOUBLE, alvara TEXT COLLATE NOCASE, dt_vcto_alvara TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE,
  endereco TEXT COLLATE NOCASE, bloqbonifprod TEXT COLLATE NOCASE, coef_ajuste DOUBLE);
CREATE TABLE valbera_empresas (cod_empresa INTEGER NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE);
CREATE TABLE valbera_segmentos (cod_segmento INTEGER NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE);
CREATE TABLE valbera_representantes (cod_repres INTEGER NOT NULL PRIMARY KEY, nome TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE);
CREATE TABLE valbera_clienterep (cod_cliente INTEGER NOT NULL, cod_repres INTEGER NOT NULL, cod_segmento INTEGER NOT NULL,
  status TEXT COLLATE NOCASE, PRIMARY KEY (cod_cliente, cod_repres, cod_segmento));
CREATE TABLE valbera_tabelapreco (cod_tabela INTEGER NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE,
  cod_empresa INTEGER);
CREATE TABLE valbera_tabprecocliente (cod_tabela INTEGER NOT NULL, cod_cliente INTEGER NOT NULL, principal TEXT COLLATE NOCASE,
  status TEXT COLLATE NOCASE, PRIMARY KEY (cod_tabela, cod_cliente));
CREATE TABLE valbera_formapgto (cod_formapgto INTEGER NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE, valor_pedido_minimo DOUBLE,
  status TEXT COLLATE NOCASE);
CREATE TABLE valbera_formapgtoempresas (cod_formapgto INTEGER NOT NULL, cod_empresa INTEGER NOT NULL, status TEXT COLLATE NOCASE,
  PRIMARY KEY (cod_formapgto, cod_empresa));
CREATE TABLE valbera_formapgtoprazo (cod_formapgto INTEGER NOT NULL, cod_prazo INTEGER NOT NULL, status TEXT COLLATE NOCASE,
  PRIMARY KEY (cod_formapgto, cod_prazo));
CREATE TABLE valbera_condicaopgto (cod_prazo INTEGER NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE,
  descritivo TEXT COLLATE NOCASE);
CREATE TABLE valbera_condicaopgto_espec (cod_condicao INTEGER, codprodtipo TEXT COLLATE NOCASE, codprod INTEGER, codigocl TEXT COLLATE NOCASE,
  codigocltipo TEXT COLLATE NOCASE, uf TEXT COLLATE NOCASE, atividade TEXT COLLATE NOCASE);
CREATE TABLE valbera_condicaopgtocliente (cod_cliente INTEGER NOT NULL, cod_prazo INTEGER NOT NULL, valorpedidominimo DOUBLE,
  principal TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE, PRIMARY KEY (cod_cliente, cod_prazo));
CREATE TABLE valbera_condicaopgtotabelapreco (cod_empresa INTEGER NOT NULL, cod_tabela INTEGER NOT NULL, cod_prazo INTEGER NOT NULL,
  valorpedidominimo DOUBLE, percentualajuste DOUBLE, status TEXT COLLATE NOCASE, PRIMARY KEY (cod_empresa, cod_tabela, cod_prazo));
CREATE TABLE valbera_fornecedor (cod_fornec INTEGER NOT NULL PRIMARY KEY, razao_fornec TEXT COLLATE NOCASE, fantasia_fornec TEXT COLLATE NOCASE,
  status TEXT COLLATE NOCASE);
CREATE TABLE valbera_categorias (categoria TEXT COLLATE NOCASE UNIQUE, status TEXT COLLATE NOCASE);
CREATE TABLE valbera_produtos (cod_produto INTEGER NOT NULL PRIMARY KEY, cod_familia INTEGER, espec_detalhada_prod TEXT COLLATE NOCASE,
  descricao TEXT COLLATE NOCASE, dt_inclusao DATETIME, cod_fornec INTEGER, categoria TEXT COLLATE NOCASE, cod_barras TEXT COLLATE NOCASE,
  promocionado TEXT COLLATE NOCASE);
CREATE TABLE valbera_prodembalagem (cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, tp_embalagem TEXT COLLATE NOCASE,
  status TEXT COLLATE NOCASE, PRIMARY KEY (cod_produto, qtd_embvenda));
CREATE TABLE valbera_prodempresa (cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, cod_empresa INTEGER NOT NULL, qtde_est INTEGER,
  indbloqafv TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE, PRIMARY KEY (cod_produto, qtd_embvenda, cod_empresa));
CREATE TABLE valbera_prodsegmento (cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, cod_segmento INTEGER NOT NULL, desconto DOUBLE,
  acrescimo DOUBLE, status TEXT COLLATE NOCASE, PRIMARY KEY (cod_produto, qtd_embvenda, cod_segmento));
CREATE TABLE valbera_tabpreco_preco (cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, cod_tabela INTEGER NOT NULL, preco DOUBLE,
  status TEXT COLLATE NOCASE, PRIMARY KEY (cod_produto, qtd_embvenda, cod_tabela));
CREATE TABLE valbera_st (cod_empresa INTEGER NOT NULL, cod_tabela INTEGER NOT NULL, cod_produto INTEGER NOT NULL, percentual DOUBLE,
  status TEXT COLLATE NOCASE, aliquota_st_bc DOUBLE, base_calculo DOUBLE, tp_aplica_base TEXT COLLATE NOCASE, nrotributacao INTEGER,
  ufdestino TEXT COLLATE NOCASE, tipo TEXT COLLATE NOCASE, mva DOUBLE, aliqicms DOUBLE, reducao_vpe DOUBLE, ind_calc_vpe TEXT COLLATE NOCASE,
  aliqvpe DOUBLE, aliqst DOUBLE, vlr_pauta DOUBLE, PRIMARY KEY (cod_empresa, cod_tabela, cod_produto));
CREATE TABLE valbera_stcliente (cod_produto INTEGER NOT NULL, cod_cliente INTEGER NOT NULL, cod_tabela INTEGER NOT NULL, percentual DOUBLE,
  status TEXT COLLATE NOCASE, PRIMARY KEY (cod_produto, cod_cliente, cod_tabela));
CREATE TABLE valbera_aplicarst (cod_empresa INTEGER, uf TEXT COLLATE NOCASE, valor TEXT COLLATE NOCASE);
CREATE TABLE valbera_casadinha (cod_bonif INTEGER NOT NULL PRIMARY KEY, tipo TEXT COLLATE NOCASE, status TEXT COLLATE NOCASE,
  tp_cliente TEXT COLLATE NOCASE);
CREATE TABLE valbera_casadinhaempresa (cod_bonif INTEGER NOT NULL, cod_empresa INTEGER NOT NULL, status TEXT COLLATE NOCASE, cod_segmento INTEGER,
  PRIMARY KEY (cod_bonif, cod_empresa));
CREATE TABLE valbera_casadinhapro (cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, cod_bonif INTEGER NOT NULL, quantidade INTEGER,
  valor DOUBLE, multiplo TEXT COLLATE NOCASE, dtainicio DATETIME, dtafim DATETIME, status TEXT COLLATE NOCASE,
  PRIMARY KEY (cod_produto, qtd_embvenda, cod_bonif));
CREATE TABLE valbera_casadinhapre (cod_bonif INTEGER NOT NULL, cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, quantidade INTEGER,
  dtainicio DATETIME, dtafim DATETIME, status TEXT COLLATE NOCASE, PRIMARY KEY (cod_bonif, cod_produto, qtd_embvenda));
CREATE TABLE valbera_casadinhacli (cod_bonif INTEGER, cod_cliente INTEGER);
CREATE TABLE valbera_descontoprogressivo (cod_produto INTEGER NOT NULL, qtd_embvenda INTEGER NOT NULL, cod_empresa INTEGER NOT NULL,
  quantidade DOUBLE, desconto DOUBLE, status TEXT COLLATE NOCASE, PRIMARY KEY (cod_produto, qtd_embvenda, cod_empresa));
CREATE TABLE valbera_bloqprod (cod_cliente INTEGER, cod_produto INTEGER, cod_segmento INTEGER, qtd_embvenda INTEGER, status TEXT COLLATE NOCASE);
CREATE TABLE valbera_bloqprodutos (cod_bloqueios INTEGER, cod_produto INTEGER, cod_cliente INTEGER);
CREATE TABLE valbera_bloqprodutoscfg (cod_bloqueio INTEGER NOT NULL PRIMARY KEY, informacao TEXT COLLATE NOCASE);
CREATE TABLE valbera_mixideal (cod_produto INTEGER NOT NULL, atividade TEXT COLLATE NOCASE NOT NULL, status TEXT COLLATE NOCASE,
  PRIMARY KEY (cod_produto, atividade));
CREATE TABLE valbera_statuspe (status TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, descricao TEXT COLLATE NOCASE);
CREATE TABLE valbera_statuspedido (status TEXT COLLATE NOCASE, descricao TEXT COLLATE NOCASE);
CREATE TABLE valbera_titulo (seqtitulo INTEGER NOT NULL PRIMARY KEY, titulo TEXT COLLATE NOCASE, cod_cliente INTEGER, serie TEXT COLLATE NOCASE,
  parcela TEXT COLLATE NOCASE, dtaemissao DATETIME, dtavencimento DATETIME, status TEXT COLLATE NOCASE, valor DOUBLE);
CREATE TABLE valbera_vocesabia (idvcsabia INTEGER NOT NULL PRIMARY KEY, tela TEXT COLLATE NOCASE, dica TEXT COLLATE NOCASE);
CREATE VIEW dpcv_prod AS SELECT DISTINCT p.cod_produto, p.cod_familia, p.espec_detalhada_prod, p.descricao, p.dt_inclusao, p.cod_fornec,
  p.categoria, p.cod_barras, p.promocionado, pe.qtd_embvenda, pe.tp_embalagem, pm.qtde_est, tpp.preco, tc.cod_cliente, tpp.cod_tabela,
  cr.cod_segmento, tp.cod_empresa, coalesce(ps.desconto, 0.0) AS desconto, coalesce(ps.acrescimo, 0.0) AS acrescimo, pm.indbloqafv
  FROM valbera_produtos p
  JOIN valbera_prodembalagem pe ON pe.cod_produto = p.cod_produto
  JOIN valbera_tabpreco_preco tpp ON tpp.cod_produto = pe.cod_produto AND tpp.qtd_embvenda = pe.qtd_embvenda
  JOIN valbera_tabelapreco tp ON tp.cod_tabela = tpp.cod_tabela
  JOIN valbera_tabprecocliente tc ON tc.cod_tabela = tpp.cod_tabela
  JOIN valbera_prodempresa pm ON pm.cod_produto = pe.cod_produto AND pm.qtd_embvenda = pe.qtd_embvenda AND pm.cod_empresa = tp.cod_empresa
  LEFT JOIN valbera_clienterep cr ON cr.cod_cliente = tc.cod_cliente
  LEFT JOIN valbera_prodsegmento ps ON ps.cod_produto = pe.cod_produto AND ps.qtd_embvenda = pe.qtd_embvenda AND ps.cod_segmento = cr.cod_segmento;
CREATE VIEW dpcv_stc AS SELECT cod_produto, cod_tabela, percentual FROM valbera_st;
CREATE VIEW dpcv_clierepseg AS SELECT cr.cod_cliente, c.razao AS cliente, cr.cod_repres, r.nome AS representante, cr.cod_segmento, s.descricao AS segmento
  FROM valbera_clienterep cr
  JOIN valbera_cliente c ON c.cod_cliente = cr.cod_cliente
  JOIN valbera_representantes r ON r.cod_repres = cr.cod_repres
  JOIN valbera_segmentos s ON s.cod_segmento = cr.cod_segmento;
