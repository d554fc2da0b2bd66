''' <summary>
''' Drives ControleCalendario through Hospedeiro, mostly on October 2005, where day d sits in cell d
''' + 6. Covers the month and year labels, cell colors and enabled states, month navigation, the
''' fallback for an invalid month, and day selection.
''' </summary>
Public Class CalendarioTestes

    <Fact>
    Public Sub MostraOMes()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.PreencheCalendario()
            Assert.Equal("Outubro", H.Texto("PBMes"))
            Assert.Equal("2005", H.Texto("PbAno"))
            ' 1º de outubro de 2005 é um sábado: a célula 7; o dia 31 cai na célula 37.
            Assert.Equal("", H.Controle.lblDia(6).Text)
            Assert.False(H.Controle.PainelDia(6).Enabled)
            Assert.Equal(Color.LightGray, H.Controle.PainelDia(6).BackColor)
            Assert.Equal("1", H.Controle.lblDia(7).Text)
            ' Cells 7 and 8 are Saturday 1 and Sunday 2, which take InactiveCaption, while Monday
            ' 3 in cell 9 takes WhiteSmoke.
            Assert.Equal(SystemColors.InactiveCaption, H.Controle.PainelDia(7).BackColor)
            Assert.Equal(SystemColors.InactiveCaption, H.Controle.PainelDia(8).BackColor)
            Assert.Equal(Color.WhiteSmoke, H.Controle.PainelDia(9).BackColor)
            Assert.Equal("31", H.Controle.lblDia(37).Text)
            Assert.True(H.Controle.PainelDia(37).Enabled)
            ' Cell 38 would be day 32, so it stays blank and disabled like the cells before day 1.
            Assert.Equal("", H.Controle.lblDia(38).Text)
            Assert.False(H.Controle.PainelDia(38).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OLoadPoeOMesDeHoje()
        Using H As New Hospedeiro()
            H.Controle.PreencheCalendario()
            Assert.Equal(CStr(Now.Year), H.Texto("PbAno"))
            ' .NET gives pt-BR month names in lowercase while the control shows them capitalized,
            ' so the label is lowercased before comparing.
            Assert.Equal(Now.ToString("MMMM", New Globalization.CultureInfo("pt-BR")), H.Texto("PBMes").ToLower())
        End Using
    End Sub

    <Fact>
    Public Sub ProximoEAnteriorMudamOMes()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.PreencheCalendario()
            CType(H.Controle.Controls("PowerButtonProximo"), Button).PerformClick()
            Assert.Equal("Novembro", H.Texto("PBMes"))
            ' November 2005 begins on a Tuesday, so day 1 moves to cell 3.
            Assert.Equal("1", H.Controle.lblDia(3).Text)
            CType(H.Controle.Controls("PowerButtonAnterior"), Button).PerformClick()
            CType(H.Controle.Controls("PowerButtonAnterior"), Button).PerformClick()
            Assert.Equal("Setembro", H.Texto("PBMes"))
            Assert.Equal("2005", H.Texto("PbAno"))
        End Using
    End Sub

    <Fact>
    Public Sub OAnoViraEntreDezembroEJaneiro()
        Using H As New Hospedeiro("12", "2005")
            ' MudaMes runs here without PreencheCalendario first; moving forward from December
            ' 2005 must roll the year to 2006, and moving back must restore it.
            H.Controle.MudaMes(True)
            Assert.Equal("Janeiro", H.Texto("PBMes"))
            Assert.Equal("2006", H.Texto("PbAno"))
            H.Controle.MudaMes(False)
            Assert.Equal("Dezembro", H.Texto("PBMes"))
            Assert.Equal("2005", H.Texto("PbAno"))
        End Using
    End Sub

    <Fact>
    Public Sub MesQueNaoENumeroVoltaAoMesDeHoje()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.MesAtual("x")
            ' FechaMensagem joins the box title and text with a colon, so this is the text Data
            ' Inválida under the title Calendário; after it the control falls back to today's
            ' month and year.
            Dim Mensagem = H.FechaMensagem(Sub() H.Controle.MudaMes(True))
            Assert.Equal("Calendário: Data Inválida", Mensagem)
            Assert.Equal(CStr(Now.Year), H.Texto("PbAno"))
            Assert.Equal(Now.ToString("MMMM", New Globalization.CultureInfo("pt-BR")), H.Texto("PBMes").ToLower())
        End Using
    End Sub

    <Fact>
    Public Sub EscolheUmDia()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.PreencheCalendario()
            H.Clica(H.Controle.lblDia(15))
            ' Cell 15 holds day 9 (15 - 6), and the selected date is written d/M/yyyy without
            ' leading zeros.
            Assert.Equal("9/10/2005", H.Controle.ExibeDataSelecionado)
            Assert.Equal(SystemColors.Highlight, H.Controle.PainelDia(15).BackColor)
            Assert.True(H.Controle.ChecaSeIndice(15))
            Assert.False(H.Controle.ChecaSeIndice(16))
        End Using
    End Sub

    <Fact>
    Public Sub OutraEscolhaDevolveACorDaPrimeira()
        Using H As New Hospedeiro("10", "2005")
            H.Controle.PreencheCalendario()
            Assert.False(H.Controle.ChecaSeIndice(7))
            H.Clica(H.Controle.PainelDia(7))
            ' Clicking the value label of cell 10 (day 4) also selects that cell, and cell 7 gets
            ' back its Saturday color and Navy day text.
            H.Clica(H.Controle._lblValor_10)
            Assert.Equal(SystemColors.InactiveCaption, H.Controle.PainelDia(7).BackColor)
            Assert.Equal(Color.Navy, H.Controle.lblDia(7).ForeColor)
            Assert.Equal(SystemColors.Highlight, H.Controle.PainelDia(10).BackColor)
            Assert.Equal("4/10/2005", H.Controle.ExibeDataSelecionado)
            Assert.False(H.Controle.ChecaSeIndice(7))
        End Using
    End Sub
End Class
