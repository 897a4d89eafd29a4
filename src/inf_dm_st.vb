''' <summary>
''' Carries the inputs for one calculation, keyed by company, client, price table and product, with
''' rates, margins, base values and destination state. Every field starts at zero or an empty
''' string, except tp_aplica_base, which starts as "N", so unset values never read as Nothing.
''' </summary>
Public Class inf_dm_st
    Public Property cod_empresa As Int32 = 0
    Public Property cod_cliente As Int32 = 0
    Public Property cod_tabela As Int32 = 0
    Public Property cod_produto As Int32 = 0
    Public Property percentual As Decimal = 0
    Public Property aliquota_st_bc As Decimal = 0
    Public Property base_calculo As Decimal = 0
    Public Property tp_aplica_base As String = "N"
    Public Property nrotributacao As Int32 = 0
    Public Property ufdestino As String = ""
    Public Property tipo As String = ""
    Public Property mva As Double = 0
    Public Property aliqicms As Double = 0
    Public Property reducao_vpe As Double = 0
    Public Property ind_calc_vpe As String = ""
    Public Property aliqvpe As Double = 0
    Public Property aliqst As Double = 0
    Public Property vlr_pauta As Double = 0
End Class
