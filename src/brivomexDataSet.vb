Partial Class brivomexDataSet

    Partial Class valbera_fornecedorDataTable

    End Class

End Class
