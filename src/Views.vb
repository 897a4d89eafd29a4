' Builds the SQL text for order summaries kept in valbera_pedcab (headers) and valbera_peditem
' (items). The item query prices each line. The two header queries paste the item query's text in
' as a derived table, left-join it on order and client codes, and total the line values per order.
' All three strings are fixed when the class is first initialized, and nothing here opens a
' connection or runs a query. The two header queries differ in how totaldesconto is weighted and
' in which header columns they return.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
''' <summary>
''' Shared fields are initialized in the order they are declared, so dpcv_peditens must stay above
''' both header queries that concatenate it. If it came after them, it would still be Nothing when
''' they are built, &amp; would turn it into an empty string, and both queries would end up with an
''' empty LEFT JOIN () subquery. Each fragment ends in spaces so that keywords and column names stay
''' apart once the pieces are joined. Trimming the end of one fragment, for example after
''' totalliquidoret, can fuse it with the FROM that follows.
''' </summary>
Public Class views

    ''' <summary>
    ''' Returns one row per distinct item line, because every item column is a GROUP BY key. Columns
    ''' ending in ret use qtd_atendida and the others use qtd_solicitada. desconto is a per-unit
    ''' amount taken off before multiplying. Example: valor 10, icmsst 1.5, desconto 2,
    ''' qtd_solicitada 3 and qtd_atendida 2 give totalbruto 30, totalbrutoret 20, totalst 4.5,
    ''' totalstret 3, totalliquido (10 + 1.5 - 2) * 3 = 28.5 and totalliquidoret 19. Two item rows
    ''' equal in every column collapse into one group: qtditens then sums both (6 in the example),
    ''' while the product columns reflect a single row.
    ''' </summary>
    Public Shared dpcv_peditens As String = "SELECT p.cod_pedidope AS cod_pedidope,       " & _
                                                  "p.cod_cliente AS cod_cliente,       " & _
                                                  "p.cod_empresa AS cod_empresa,       " & _
                                                  "p.cod_produto AS cod_produto,       " & _
                                                  "p.qtd_embvenda AS qtd_embvenda,       " & _
                                                  "p.qtd_solicitada AS qtd_solicitada,       " & _
                                                  "p.qtd_atendida AS qtd_atendida,       " & _
                                                  "p.valor AS valor,       " & _
                                                  "p.desconto AS desconto,       " & _
                                                  "p.icmsst AS st,       " & _
                                                  "(p.valor * p.qtd_solicitada) AS totalbruto,       " & _
                                                  "(p.valor * p.qtd_atendida) AS totalbrutoret,       " & _
                                                  "(p.icmsst * p.qtd_solicitada) AS totalst,       " & _
                                                  "(p.icmsst * p.qtd_atendida) AS totalstret,       " & _
                                                  "Sum(p.qtd_solicitada) AS qtditens,       " & _
                                                  "Sum(p.qtd_atendida) AS qtditensret,       " & _
                                                  "(p.valor + p.icmsst - p.desconto) * p.qtd_solicitada AS totalliquido,       " & _
                                                  "(p.valor + p.icmsst - p.desconto) * p.qtd_atendida AS totalliquidoret  " & _
                                             "FROM valbera_peditem AS p " & _
                                             "GROUP BY p.cod_pedidope,          " & _
                                                      "p.cod_cliente,          " & _
                                                      "p.cod_empresa,          " & _
                                                      "p.cod_produto,          " & _
                                                      "p.qtd_embvenda,          " & _
                                                      "p.qtd_solicitada,          " & _
                                                      "p.qtd_atendida,          " & _
                                                      "p.valor,          " & _
                                                      "p.desconto,          " & _
                                                      "p.icmsst"

    ''' <summary>
    ''' Gives header totals for every order in valbera_pedcab and also returns observacoes and
    ''' precocorrigido. Item lines join only when both cod_pedidope and cod_cliente match;
    ''' cod_empresa is not part of the join. The LEFT JOIN keeps orders that have no items. For
    ''' those orders, Count of cod_produto returns 0 and each Sum returns NULL rather than 0, so
    ''' callers reading these columns must allow for nulls. Grouping by every header column gives
    ''' one row per header row. totaldesconto weights the unit discount by qtd_solicitada: with
    ''' desconto 2 on lines of 3 and 5 requested units it is 2*3 + 2*5 = 16.
    ''' </summary>
    Public Shared dpcv_pedidos As String = "SELECT valbera_pedcab.licenca,       " & _
                                                 "valbera_pedcab.cod_pedido,       " & _
                                                 "valbera_pedcab.cod_pedidope,       " & _
                                                 "valbera_pedcab.cod_maquina,       " & _
                                                 "valbera_pedcab.cod_cliente,       " & _
                                                 "valbera_pedcab.cod_tabela,       " & _
                                                 "valbera_pedcab.cod_empresa,       " & _
                                                 "valbera_pedcab.data_abertura,       " & _
                                                 "valbera_pedcab.data_fechamento,       " & _
                                                 "valbera_pedcab.data_transmissao,       " & _
                                                 "valbera_pedcab.data_retorno,       " & _
                                                 "valbera_pedcab.situacaope,       " & _
                                                 "valbera_pedcab.situacao_pedido,       " & _
                                                 "Count(dpcv_peditens.cod_produto) AS qtdprodutos,       " & _
                                                 "Sum(dpcv_peditens.qtditens) AS qtditens,       " & _
                                                 "Sum(dpcv_peditens.qtditensret) AS qtditensret,       " & _
                                                 "Sum(dpcv_peditens.desconto * dpcv_peditens.qtd_solicitada) AS totaldesconto,       " & _
                                                 "Sum(dpcv_peditens.totalst) AS totalst,       " & _
                                                 "Sum(dpcv_peditens.totalstret) AS totalstret,       " & _
                                                 "Sum(dpcv_peditens.totalbruto) AS totalbruto,       " & _
                                                 "Sum(dpcv_peditens.totalbrutoret) AS totalbrutoret,       " & _
                                                 "Sum(dpcv_peditens.totalliquido) AS totalliquido,       " & _
                                                 "Sum(dpcv_peditens.totalliquidoret) AS totalliquidoret,       " & _
                                                 "valbera_pedcab.cod_formapgto,       " & _
                                                 "valbera_pedcab.cod_segmento,       " & _
                                                 "valbera_pedcab.cod_representante,       " & _
                                                 "valbera_pedcab.cod_prazo,       " & _
                                                 "valbera_pedcab.observacoes,       " & _
                                                 "valbera_pedcab.precocorrigido  " & _
                                           "FROM valbera_pedcab  " & _
                                           "LEFT JOIN (" & dpcv_peditens & ") as dpcv_peditens    " & _
                                             "ON (valbera_pedcab.cod_pedidope = dpcv_peditens.cod_pedidope)   " & _
                                            "AND (valbera_pedcab.cod_cliente = dpcv_peditens.cod_cliente) " & _
                                           "GROUP BY valbera_pedcab.licenca,          " & _
                                                    "valbera_pedcab.cod_pedido,          " & _
                                                    "valbera_pedcab.cod_pedidope,          " & _
                                                    "valbera_pedcab.cod_maquina,          " & _
                                                    "valbera_pedcab.cod_cliente,          " & _
                                                    "valbera_pedcab.cod_tabela,          " & _
                                                    "valbera_pedcab.cod_empresa,          " & _
                                                    "valbera_pedcab.data_abertura,          " & _
                                                    "valbera_pedcab.data_fechamento,          " & _
                                                    "valbera_pedcab.data_transmissao,          " & _
                                                    "valbera_pedcab.data_retorno,          " & _
                                                    "valbera_pedcab.situacaope,          " & _
                                                    "valbera_pedcab.situacao_pedido,          " & _
                                                    "valbera_pedcab.cod_formapgto,          " & _
                                                    "valbera_pedcab.cod_segmento,          " & _
                                                    "valbera_pedcab.cod_representante,          " & _
                                                    "valbera_pedcab.cod_prazo,          " & _
                                                    "valbera_pedcab.observacoes,          " & _
                                                    "valbera_pedcab.precocorrigido"

    ''' <summary>
    ''' Has the same shape as dpcv_pedidos but stops at cod_prazo, leaving out observacoes and
    ''' precocorrigido. totaldesconto here weights the unit discount by qtd_atendida instead. For
    ''' the lines in the dpcv_pedidos example, with 2 and 4 units served, it gives 2*2 + 2*4 = 12
    ''' rather than 16. The join tests the same two keys in the opposite order and names the derived
    ''' table without AS, which matches rows the same way. Any non-aggregate column added to the
    ''' SELECT list must also be added to the GROUP BY list, as in dpcv_pedidos.
    ''' </summary>
    Public Shared dpcv_pedidos_exibir As String = "SELECT valbera_pedcab.licenca,       " & _
                                                         "valbera_pedcab.cod_pedido,       " & _
                                                         "valbera_pedcab.cod_pedidope,       " & _
                                                         "valbera_pedcab.cod_maquina,       " & _
                                                         "valbera_pedcab.cod_cliente,       " & _
                                                         "valbera_pedcab.cod_tabela,       " & _
                                                         "valbera_pedcab.cod_empresa,       " & _
                                                         "valbera_pedcab.data_abertura,       " & _
                                                         "valbera_pedcab.data_fechamento,       " & _
                                                         "valbera_pedcab.data_transmissao,       " & _
                                                         "valbera_pedcab.data_retorno,       " & _
                                                         "valbera_pedcab.situacaope,       " & _
                                                         "valbera_pedcab.situacao_pedido,       " & _
                                                         "Count(dpcv_peditens.cod_produto) AS qtdprodutos,       " & _
                                                         "Sum(dpcv_peditens.qtditens) AS qtditens,       " & _
                                                         "Sum(dpcv_peditens.qtditensret) AS qtditensret,       " & _
                                                         "Sum(dpcv_peditens.desconto * dpcv_peditens.qtd_atendida) AS totaldesconto,       " & _
                                                         "Sum(dpcv_peditens.totalst) AS totalst,       " & _
                                                         "Sum(dpcv_peditens.totalstret) AS totalstret,       " & _
                                                         "Sum(dpcv_peditens.totalbruto) AS totalbruto,       " & _
                                                         "Sum(dpcv_peditens.totalbrutoret) AS totalbrutoret,       " & _
                                                         "Sum(dpcv_peditens.totalliquido) AS totalliquido,       " & _
                                                         "Sum(dpcv_peditens.totalliquidoret) AS totalliquidoret,       " & _
                                                         "valbera_pedcab.cod_formapgto,       " & _
                                                         "valbera_pedcab.cod_segmento,       " & _
                                                         "valbera_pedcab.cod_representante,       " & _
                                                         "valbera_pedcab.cod_prazo  " & _
                                                   "FROM valbera_pedcab  " & _
                                                   "LEFT JOIN (" & dpcv_peditens & ") dpcv_peditens    " & _
                                                     "ON (valbera_pedcab.cod_cliente = dpcv_peditens.cod_cliente)   " & _
                                                    "AND (valbera_pedcab.cod_pedidope = dpcv_peditens.cod_pedidope) " & _
                                                  "GROUP BY valbera_pedcab.licenca,          " & _
                                                           "valbera_pedcab.cod_pedido,          " & _
                                                           "valbera_pedcab.cod_pedidope,          " & _
                                                           "valbera_pedcab.cod_maquina,          " & _
                                                           "valbera_pedcab.cod_cliente,          " & _
                                                           "valbera_pedcab.cod_tabela,          " & _
                                                           "valbera_pedcab.cod_empresa,          " & _
                                                           "valbera_pedcab.data_abertura,          " & _
                                                           "valbera_pedcab.data_fechamento,          " & _
                                                           "valbera_pedcab.data_transmissao,          " & _
                                                           "valbera_pedcab.data_retorno,          " & _
                                                           "valbera_pedcab.situacaope,          " & _
                                                           "valbera_pedcab.situacao_pedido,          " & _
                                                           "valbera_pedcab.cod_formapgto,          " & _
                                                           "valbera_pedcab.cod_segmento,          " & _
                                                           "valbera_pedcab.cod_representante,          " & _
                                                           "valbera_pedcab.cod_prazo"

End Class
