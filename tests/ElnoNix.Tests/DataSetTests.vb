' Job 21: the typed DataSet builds, and a table of it fills through the program's OleDb path.
<Collection("Programa"), Vigiado>
Public Class DataSetTests

    <Fact>
    Public Sub brivomexDataSet_monta_tabelas_e_relações_e_enche_pelo_OleDb()
        Dim ds As New brivomexDataSet
        ' The typed DataSet is expected to hold a fixed number of tables and relations, so adding
        ' or dropping either in the designer changes these counts.
        Assert.Equal(58, ds.Tables.Count)
        Assert.Equal(57, ds.Relations.Count)
        ' Every relation's child columns must all have been found, with no Nothing entry among
        ' them.
        Assert.All(ds.Relations.Cast(Of DataRelation), Sub(r) Assert.DoesNotContain(Nothing, r.ChildColumns))

        NovaPasta(licenca:=True, carga:=False)
        funcoes.Carta_Nautica("CL", "PU", "http://127.0.0.1/promo")
        AtualizacaoWS.DataAdapter("select * from valbera_cartanautica", principal.ConexãoBD_Cliente.RetConexão).Fill(ds.valbera_cartanautica)
        Dim linha As DataRow = ds.valbera_cartanautica.Rows(0)
        Assert.IsType(Of brivomexDataSet.valbera_cartanauticaRow)(linha)
        Assert.Equal("CL", linha("evento"))
        ' The row was written today, so quando must equal today's date with no time part.
        Assert.Equal(Date.Today, linha("quando"))
    End Sub

End Class
