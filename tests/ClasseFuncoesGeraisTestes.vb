Imports CalendarioSelleRioNet.ClassesSelleRioNet

''' <summary>
''' Checks that LeDadoArquivoIni reads a key only from the named section, drops spaces around the
''' equals sign, and gives the default for a missing key or file.
''' </summary>
Public Class ClasseFuncoesGeraisTestes

    <Fact>
    Public Sub LeDadoArquivoIniLeAChaveDaSecaoOuDaOPadrao()
        Dim Arquivo = IO.Path.GetTempFileName()
        Try
            IO.File.WriteAllLines(Arquivo, {"[Banco]", "URL=http://errado/", "", "[Webservice]", "URL = http://localhost:8080/Servico2.asmx"})
            Dim Funcoes As New ClasseFuncoesGerais
            Assert.Equal("http://localhost:8080/Servico2.asmx", Funcoes.LeDadoArquivoIni("Webservice", "URL", "padrao", Arquivo))
            Assert.Equal("padrao", Funcoes.LeDadoArquivoIni("Webservice", "Loja", "padrao", Arquivo))
            Assert.Equal("padrao", Funcoes.LeDadoArquivoIni("Webservice", "URL", "padrao", Arquivo & ".nao-existe"))
        Finally
            IO.File.Delete(Arquivo)
        End Try
    End Sub
End Class
