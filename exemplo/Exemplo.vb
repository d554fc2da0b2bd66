' Exemplo de programa que hospeda o ControleCalendario: as contas a pagar de cada dia, do
' substituto do SQL Server em 127.0.0.1 ou, com o argumento "ws", do serviço web.
Public Class Exemplo
    Inherits Form

    Private ReadOnly Calendario As New CalendarioSelleRioNet.ControleCalendario
    Private ReadOnly Escolha As New Button With {.Text = "Dia escolhido", .Width = 120}
    Private ReadOnly TemWebService As Boolean

    Public Sub New(ByVal TemWebService As Boolean)
        Me.TemWebService = TemWebService
        Text = "Contas a pagar" & If(TemWebService, " (serviço web)", "")
        Escolha.Location = New Point(10, Calendario.Height + 5)
        ClientSize = New Size(Calendario.Width, Escolha.Bottom + 5)
        Controls.Add(Calendario)
        Controls.Add(Escolha)
        AddHandler Escolha.Click, Sub() MsgBox(Calendario.ExibeDataSelecionado & ": " & Calendario.ExibeValorSelecionado, MsgBoxStyle.Information, "Dia escolhido")
    End Sub

    ' Só depois que o controle carregou: o Load dele limpa o calendário.
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        Calendario.CarregaDados("Data Source=127.0.0.1,1433;User ID=exemplo;Password=exemplo",
                                "Select Day([Data Vencimento]), Sum(Valor) From Contas", "", "Data Vencimento",
                                TemWebService, "Pago", "", True, True, "exemplo", "exemplo", "1")
        Calendario.PreencheCalendario()
    End Sub

    Public Shared Sub Main(ByVal Argumentos As String())
        Application.Run(New Exemplo(Argumentos.Contains("ws")))
    End Sub
End Class
