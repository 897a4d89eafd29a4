' Job 3: the web-service address saved by the settings dialog is the one the start then uses.
<Collection("Programa"), Vigiado>
Public Class ConfiguracaoTests

    <Fact>
    Public Sub Endereço_gravado_em_configuracao_é_o_que_TestedeWebService_usa()
        ' The finally block restores this address because principal.WS is shared, and every later
        ' test in the "Programa" collection would otherwise start on the changed one.
        Dim original As String = principal.WS.Url
        Try
            NovaPasta(licenca:=True, carga:=False)
            Dim frm As New configuracao
            frm.Show()
            Assert.Equal(original, frm.txtWebservice.Text)
            frm.txtWebservice.Text = "http://127.0.0.1:8002/Outro.asmx"
            frm.btnOk.PerformClick()
            Assert.True(frm.IsDisposed)
            Assert.Equal("http://127.0.0.1:8002/Outro.asmx", Valor("select webservice from valbera_config"))

            ' The URL is set back first, so the last assert can only hold if TestedeWebService
            ' takes the address that the dialog saved in valbera_config.
            principal.WS.Url = original
            ' This writes the running assembly's version into the per-user setting that NovaPasta
            ' deleted, before TestedeWebService runs.
            Interaction.SaveSetting("VALBERA", principal.NomedoPrograma, "Versão", GetType(principal).Assembly.GetName().Version.ToString)
            principal.TestedeWebService()
            Assert.Equal("http://127.0.0.1:8002/Outro.asmx", principal.WS.Url)
        Finally
            principal.WS.Url = original
        End Try
    End Sub

End Class
