''' <summary>
''' Carries the current order selections of client, price table, payment condition and form,
''' company, segment and representative as text, plus a session flag starting False and an
''' adjustment percentage.
''' </summary>
Public Class inf_dm_pedido
    Public Property CLienteSelecionado As String
    Public Property TabelaSelecionada As String
    Public Property CondiçãoSelecionada As String
    Public Property FormaSelecionada As String
    Public Property EmpresaSelecionada As String
    Public Property SegmentoSelecionado As String
    Public Property RepresentanteSelecionado As String
    Public Property nomeRepresentanteSelecionado As String
    Public Property NãoPerguntarNestaSessão As Boolean = False
    Public Property PercentualdeAjuste As String
End Class
