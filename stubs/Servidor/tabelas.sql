-- Stand-in back end (stubs/Servidor), not the real service: its own tables, beside DB_Remoto.sql's catalog tables.
CREATE TABLE srv_config (chave TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, valor TEXT);
-- Licences as the server saw them asked for: none is ever active (situacao 'I').
CREATE TABLE srv_licencas (licenca TEXT COLLATE NOCASE NOT NULL, idmaquina TEXT COLLATE NOCASE NOT NULL, situacao TEXT, ultima_consulta DATETIME,
  usuario TEXT, cpu TEXT, disco TEXT, livre TEXT, so TEXT, memoria TEXT, versao TEXT, PRIMARY KEY (licenca, idmaquina));
CREATE TABLE srv_cargas (cod_carga INTEGER PRIMARY KEY AUTOINCREMENT, licenca TEXT, idmaquina TEXT, arquivo TEXT, datahora DATETIME,
  finalizada DATETIME, cod_conexao TEXT);
-- Orders received. situacao_pedido: A open, C cancelled, then as valbera_statuspedido (F, T, N) once served.
CREATE TABLE srv_pedidos (cod_pedido INTEGER PRIMARY KEY AUTOINCREMENT, licenca TEXT COLLATE NOCASE, cod_pedidope INTEGER, cod_maquina TEXT,
  cod_tabela INTEGER, cod_cliente INTEGER, cod_empresa INTEGER, datacriacao DATETIME, dataalteracao DATETIME, datainclusao DATETIME,
  situacaope TEXT, cod_formapagto INTEGER, cod_segmento INTEGER, cod_rca INTEGER, cod_condicaopagto INTEGER, vialayout TEXT,
  qtditens INTEGER, total DOUBLE, observacao TEXT, cod_conexao TEXT, situacao_pedido TEXT, divergente TEXT, data_retorno DATETIME,
  notafiscal INTEGER, serienf INTEGER);
-- quantidade in units as sent; qtd_atendida in packages; *_cs the server's own values. Money is DOUBLE (REAL affinity): Mono.Data.Sqlite
-- reads a column declared REAL as System.Single.
CREATE TABLE srv_pedido_itens (cod_pedido INTEGER NOT NULL, cod_produto INTEGER NOT NULL, tipo_embalagem TEXT, qtd_embvenda INTEGER NOT NULL,
  quantidade INTEGER, valor DOUBLE, desconto DOUBLE, icmsst DOUBLE, valor_cs DOUBLE, desconto_cs DOUBLE, icmsst_cs DOUBLE, qtd_atendida INTEGER,
  PRIMARY KEY (cod_pedido, cod_produto, qtd_embvenda));
CREATE TABLE srv_eventos (cod_evento INTEGER PRIMARY KEY AUTOINCREMENT, licenca TEXT, evento TEXT, onde TEXT, qual TEXT, quando DATETIME,
  quem TEXT, recebido DATETIME);
CREATE TABLE srv_suporte (cod_suporte INTEGER PRIMARY KEY AUTOINCREMENT, licenca TEXT, idmaquina TEXT, mensagem TEXT, datahora DATETIME);
-- SQL instructions for DB_Cliente; licenca null = for every licence.
CREATE TABLE srv_instrucoes (cod_instrucao INTEGER NOT NULL PRIMARY KEY, chave TEXT COLLATE NOCASE, licenca TEXT COLLATE NOCASE, instrucao TEXT);
CREATE TABLE srv_instrucoes_exec (cod_instrucao INTEGER NOT NULL, licenca TEXT COLLATE NOCASE NOT NULL, idmaquina TEXT COLLATE NOCASE NOT NULL,
  datahora DATETIME, PRIMARY KEY (cod_instrucao, licenca, idmaquina));
CREATE TABLE srv_versoes (sistema TEXT COLLATE NOCASE NOT NULL, versao TEXT NOT NULL, autoupdate TEXT, mensagem TEXT, executar TEXT,
  PRIMARY KEY (sistema, versao));
CREATE TABLE srv_versao_arquivos (sistema TEXT COLLATE NOCASE NOT NULL, versao TEXT NOT NULL, nomearquivo TEXT NOT NULL,
  PRIMARY KEY (sistema, versao, nomearquivo));
