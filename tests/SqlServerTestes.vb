''' <summary>
''' Checks per-day sums, totals, paid and pending colors, the year and decimal options, and failure
''' messages against the Contas table that the Dados fixture builds once for this class.
''' </summary>
Public Class SqlServerTestes
    Implements IClassFixture(Of Dados)

    ' Outubro de 2005 começa num sábado: o dia d fica na célula d + 6.
    <Fact>
    Public Sub TotaisDoSqlServerComTodosEAno()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.CarregaDados(Dados.Conexao, Dados.Selecao, "", "Data Vencimento", False, "Pago", "Todos", True, True, "", "", "")
            H.Controle.PreencheCalendario()
            Assert.Equal("120,50", H.Valor(9))
            Assert.Equal("1.234,25", H.Valor(21))
            Assert.Equal("10,00", H.Valor(37))
            Assert.Equal("", H.Valor(10))
            ' 1.364,75 is 120.50 + 1234.25 + 10, shown with pt-BR thousands separator and two
            ' decimals.
            Assert.Equal("1.364,75", H.Texto("PBTotal"))
            Assert.Equal(Color.DarkSeaGreen, H.Controle.PainelDia(9).BackColor)
            Assert.Equal(Color.DarkSeaGreen, H.Controle.PainelDia(37).BackColor)
            Assert.Equal(Color.WhiteSmoke, H.Controle.PainelDia(10).BackColor)
            Dim Tabela = CType(CType(H.Controle.Controls("GridControl1"), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
            ' The grid gets one row per day with accounts: days 3, 15 and 31.
            Assert.Equal(3, Tabela.Rows.Count)
            H.Clica(H.Controle.PainelDia(21))
            Assert.Equal("15/10/2005", H.Controle.ExibeDataSelecionado)
            Assert.Equal("1.234,25", H.Controle.ExibeValorSelecionado)
        End Using
    End Sub

    <Fact>
    Public Sub SoPendentesFicamVermelhosNoPassado()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.CarregaDados(Dados.Conexao, Dados.Selecao, "", "Data Vencimento", False, "Pago", "", True, True, "", "", "")
            H.Controle.PreencheCalendario()
            ' With an empty filter only unpaid accounts count: day 3 keeps 100.5, day 31 (paid 10)
            ' is blank, and the total is 100.50 + 1234.25.
            Assert.Equal("100,50", H.Valor(9))
            Assert.Equal("", H.Valor(37))
            Assert.Equal("1.334,75", H.Texto("PBTotal"))
            Assert.Equal(Color.Red, H.Controle.PainelDia(9).BackColor)
            Assert.Equal(Color.Red, H.Controle.PainelDia(21).BackColor)
            Assert.Equal(Color.WhiteSmoke, H.Controle.PainelDia(37).BackColor)
            ' Outubro de 2100 começa numa sexta: o dia 5, ainda por vir, fica sem cor de atraso.
            H.Controle.AnoAtual("2100")
            H.Controle.PreencheCalendario()
            Assert.Equal("50,00", H.Valor(10))
            Assert.Equal(Color.WhiteSmoke, H.Controle.PainelDia(10).BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub SemAnoNemCasasDecimaisOsValoresVemComoSao()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.CarregaDados(Dados.Conexao, Dados.Selecao, "", "Data Vencimento", False, "Pago", "Todos", False, False, "", "", "")
            H.Controle.PreencheCalendario()
            ' Without the year every October counts: day 3 is 100.5 + 20 + 5 from 2004, and the
            ' 2100 row puts 50 on day 5 (cell 11); without decimals there is no padding.
            Assert.Equal("125,5", H.Valor(9))
            Assert.Equal("50", H.Valor(11))
            ' 1419,75 is the 1364.75 of 2005 plus 5 and 50, with November's 7 still out.
            Assert.Equal("1419,75", H.Texto("PBTotal"))
            ' Só pendentes, sem ano: as contas pagas de outubro ficam fora de todos os anos.
            H.Controle.CarregaDados(Dados.Conexao, Dados.Selecao, "", "Data Vencimento", False, "Pago", "", False, False, "", "", "")
            H.Controle.PreencheCalendario()
            Assert.Equal("105,5", H.Valor(9))
            Assert.Equal("", H.Valor(37))
            ' 1389,75 is 1419.75 less the paid 20 and 10.
            Assert.Equal("1389,75", H.Texto("PBTotal"))
        End Using
    End Sub

    <Fact>
    Public Sub RetornaDatasetDevolveAsContas()
        Using H As New Hospedeiro()
            Dim Conjunto = H.Controle.RetornaDataset(Dados.Conexao, "Select [Data Vencimento], Valor From Contas Where Pago = 1")
            Dim Tabela = Conjunto.Tables("Contas a Pagar")
            Assert.Equal(2, Tabela.Rows.Count)
            ' The TEXT date comes back as a string and the REAL value as a Double.
            Assert.Equal("2005-10-03", Tabela.Rows(0)(0))
            Assert.Equal(20.0, Tabela.Rows(0)(1))
        End Using
    End Sub

    <Fact>
    Public Sub ConsultaQueFalhaDaAMensagem()
        Using H As New Hospedeiro()
            Dim Conjunto As DataSet = Nothing
            Dim Mensagem = H.FechaMensagem(Sub() Conjunto = H.Controle.CarregaDadosTotal(Dados.Conexao, "Select * From NaoExiste", False))
            Assert.Contains("no such table: NaoExiste", Mensagem)
            Assert.Null(Conjunto)
            ' Preencher o mês com a consulta que falha mostra a mensagem e deixa os dias sem valores.
            H.Controle.CarregaDados(Dados.Conexao, "Select * From NaoExiste", "", "Data Vencimento", False, "Pago", "Todos", True, True, "", "", "")
            Mensagem = H.FechaMensagem(Sub() H.Controle.PreencheCalendario())
            Assert.Contains("no such table: NaoExiste", Mensagem)
            ' Day d of today's month sits in cell d plus the weekday number of the 1st: with the
            ' 1st on a Wednesday (3), day 10 is in cell 13.
            Assert.Equal(CStr(Now.Day), H.Controle.lblDia(Now.Day + New Date(Now.Year, Now.Month, 1).DayOfWeek).Text)
            Assert.Equal("", H.Texto("PBTotal"))
        End Using
    End Sub
End Class
