-- DB_Cliente.mdb: local licence, settings, orders and events of ElnoNix (SQLite DDL read by the Jet stand-in).
CREATE TABLE valbera_config (webservice TEXT COLLATE NOCASE, ped_tempdisp DOUBLE, statusvcsabia TEXT COLLATE NOCASE);
CREATE TABLE valbera_licenca (licenca TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, idmaquina TEXT COLLATE NOCASE, situacao TEXT COLLATE NOCASE,
  destroyer TEXT COLLATE NOCASE, ultimaconexao DATETIME, tempodamaquina DATETIME);
CREATE TABLE valbera_pedcab (licenca TEXT COLLATE NOCASE, cod_pedido INTEGER, cod_pedidope INTEGER NOT NULL, cod_maquina TEXT COLLATE NOCASE NOT NULL,
  cod_tabela INTEGER, data_abertura DATETIME, notafiscal INTEGER, data_altecacao DATETIME, serienf INTEGER, data_fechamento DATETIME,
  data_transmissao DATETIME, data_retorno DATETIME, cod_cliente INTEGER NOT NULL, cod_empresa INTEGER, situacaope TEXT COLLATE NOCASE,
  situacaope_descricao TEXT COLLATE NOCASE, situacao_pedido TEXT COLLATE NOCASE, situacao_pedido_descricao TEXT COLLATE NOCASE,
  cod_formapgto INTEGER, cod_prazo INTEGER, cod_segmento INTEGER, cod_representante INTEGER, observacoes TEXT COLLATE NOCASE,
  precocorrigido TEXT COLLATE NOCASE, PRIMARY KEY (cod_pedidope, cod_maquina, cod_cliente));
CREATE TABLE valbera_peditem (cod_pedidope INTEGER, cod_empresa INTEGER, cod_cliente INTEGER, cod_tabela INTEGER, cod_produto INTEGER,
  tipo_embalagem TEXT COLLATE NOCASE, qtd_embvenda INTEGER, qtd_solicitada INTEGER, qtd_atendida INTEGER, valor DOUBLE, desconto DOUBLE, icmsst DOUBLE,
  cod_maquina TEXT COLLATE NOCASE, notafiscal TEXT COLLATE NOCASE, serienf TEXT COLLATE NOCASE, observacoes TEXT COLLATE NOCASE,
  valoratendido DOUBLE, descontoatendido DOUBLE, icmsstatendido DOUBLE, incluido TEXT COLLATE NOCASE);
CREATE TABLE valbera_cartanautica (cod_cartanautica INTEGER PRIMARY KEY AUTOINCREMENT, evento TEXT COLLATE NOCASE, onde TEXT COLLATE NOCASE,
  qual TEXT COLLATE NOCASE, quando DATETIME, quem TEXT COLLATE NOCASE);
CREATE TABLE valbera_divergencia (cod_pedido INTEGER, licenca TEXT COLLATE NOCASE, unidade TEXT COLLATE NOCASE, formapgto TEXT COLLATE NOCASE,
  condicao TEXT COLLATE NOCASE, cliente TEXT COLLATE NOCASE, endereco TEXT COLLATE NOCASE);
CREATE TABLE valbera_divergenciaitem (cod_pedido INTEGER, licenca TEXT COLLATE NOCASE, cod_produto INTEGER, produto TEXT COLLATE NOCASE,
  qtdembalagem INTEGER, quantidadesolicitada INTEGER, divergente TEXT COLLATE NOCASE, valor_cl DOUBLE, valor_cs DOUBLE, desconto_cl DOUBLE,
  desconto_cs DOUBLE, icmsst_cl DOUBLE, icmsst_cs DOUBLE, total_cl DOUBLE, total_cs DOUBLE);
CREATE TABLE valbera_ignorarvcsabia (idvcsabia INTEGER);
