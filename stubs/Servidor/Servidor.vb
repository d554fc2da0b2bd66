' Stand-in for SQL Server and, on the same database, for the web service Servico2.asmx, on
' loopback. Start: mono Servidor.exe <database file> [script.sql]
' The optional SQL script runs on the SQLite database first. The TDS port is 1433 unless the
' environment variable PORTA_SQL gives another; the web service answers at the URL that the
' control uses by default, http://localhost/WSSellerionet/Servico2.asmx (port 80 needs root).
Module Servidor
    Function Main(ByVal Argumentos As String()) As Integer
        If Argumentos.Length = 0 Then
            Console.Error.WriteLine("uso: mono Servidor.exe <arquivo do banco> [script.sql]")
            Return 2
        End If
        Banco.Abre(Argumentos(0))
        If Argumentos.Length > 1 Then Banco.Executa(File.ReadAllText(Argumentos(1)), 0)
        Dim Porta = Environment.GetEnvironmentVariable("PORTA_SQL")
        Tds.Escuta(If(String.IsNullOrEmpty(Porta), 1433, CInt(Porta)))
        Try
            Soap.Escuta("http://localhost:80/WSSellerionet/")
        Catch ex As Exception
            Console.Error.WriteLine("Serviço web não iniciado: " & ex.Message)
        End Try
        Console.WriteLine("Servidor pronto")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function
End Module
