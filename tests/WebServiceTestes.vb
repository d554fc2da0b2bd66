Imports CalendarioSelleRioNet.ServicoWebRemoto1

''' <summary>
''' xUnit tests, sharing the Dados fixture, check that calendar totals built through the remote web
''' service match those read directly from the database. They also check that Servico2 returns rows
''' through both its synchronous and Begin/End calls, and that a failing query reaches the client as
''' a SOAP fault.
''' </summary>
Public Class WebServiceTestes
    Implements IClassFixture(Of Dados)

    Private Shared Function Preenche(ByVal H As Hospedeiro, ByVal TemWebService As Boolean) As String()
        H.Controle.CarregaDados(Dados.Conexao, Dados.Selecao, "", "Data Vencimento", TemWebService, "Pago", "", True, True, "usuario", "senha", "1")
        H.Controle.PreencheCalendario()
        ' Gathers the values of days 9 and 21, the total text and day 9's panel colour into one
        ' array, so each run compares as a whole.
        Return {H.Valor(9), H.Valor(21), H.Texto("PBTotal"), H.Controle.PainelDia(9).BackColor.Name}
    End Function

    <Fact>
    Public Sub TotaisPeloWebServiceSaoOsDoSqlServer()
        Using H As New Hospedeiro("10", "2005")
            Dim PeloServico = Preenche(H, True)
            Assert.Equal({"100,50", "1.234,25", "1.334,75", "Red"}, PeloServico)
            ' Reloads the same host with the service turned off; both paths must yield identical
            ' arrays.
            Assert.Equal(Preenche(H, False), PeloServico)
        End Using
    End Sub

    <Fact>
    Public Sub Servico2DevolveAsLinhas()
        Dim Servico As New Servico2
        Dim Consulta = "Select Valor From Contas Where Pago = 1"
        Dim Conjunto = Servico.Retorna_Selecao("usuario", "senha", Consulta)
        Assert.Equal(20.0, Conjunto.Tables(0).Rows(0)(0))
        Assert.Equal(10.0, Conjunto.Tables(0).Rows(1)(0))
        ' Uses the asynchronous pair with no callback or state; the End call returns the resulting
        ' DataSet.
        Dim Pedido = Servico.BeginRetorna_Selecao_1_18("usuario", "senha", Consulta, "1", Nothing, Nothing)
        Assert.Equal(2, Servico.EndRetorna_Selecao_1_18(Pedido).Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub ConsultaQueFalhaVoltaComoErro()
        Dim Erro = Assert.Throws(Of Web.Services.Protocols.SoapException)(
            Function() New Servico2().Retorna_Selecao_1_18("usuario", "senha", "Select * From NaoExiste", "1"))
        ' The server's query error text is carried in the fault message.
        Assert.Contains("no such table: NaoExiste", Erro.Message)
    End Sub
End Class
