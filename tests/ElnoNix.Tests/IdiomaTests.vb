Imports System.Globalization
Imports System.Threading

' The order screens parse and print values with the pt-BR formats that Sub Main sets.
Public Class IdiomaTests

    <Fact>
    Public Sub DefiniIdiomaDoAPP2_usa_formatos_pt_BR_e_RestauraIdiomadoAPP2_volta_ao_original()
        Dim original As CultureInfo = Thread.CurrentThread.CurrentCulture
        Try
            principal.DefiniIdiomaDoAPP2()
            Assert.Equal(1234.5, CDbl("1.234,5"))
            Assert.Equal("31/12/2026", New Date(2026, 12, 31).ToShortDateString)
            Assert.Equal("12,50", (12.5).ToString("N2"))

            principal.RestauraIdiomadoAPP2()
            Assert.Equal(principal.culturaAtual.Name, Thread.CurrentThread.CurrentCulture.Name)
        Finally
            Thread.CurrentThread.CurrentCulture = original
        End Try
    End Sub

End Class
