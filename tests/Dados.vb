' Ajuda dos testes: a tabela de contas que os testes de SQL usam, criada pelo substituto do
' SQL Server que tests/run inicia.
Public Class Dados
    Public Const Conexao As String = "Data Source=127.0.0.1,1433;User ID=teste;Password=teste"
    Public Const Selecao As String = "Select Day([Data Vencimento]), Sum(Valor) From Contas"

    Public Sub New()
        Using Banco As New SqlClient.SqlConnection(Conexao), Comando = Banco.CreateCommand()
            Banco.Open()
            Comando.CommandText = "DROP TABLE IF EXISTS Contas;
                CREATE TABLE Contas ([Data Vencimento] TEXT, Valor REAL, Pago INTEGER);
                INSERT INTO Contas VALUES ('2005-10-03', 100.5, 0), ('2005-10-03', 20, 1), ('2005-10-15', 1234.25, 0),
                    ('2005-10-31', 10, 1), ('2004-10-03', 5, 0), ('2005-11-02', 7, 0), ('2100-10-05', 50, 0);"
            Comando.ExecuteNonQuery()
        End Using
    End Sub
End Class
