' Part of the stand-in for SQL Server: the part of TDS 7.4 that System.Data.SqlClient uses to run
' a query (PRELOGIN without encryption, LOGIN7 that lets any login in, SQL batch). Each batch runs
' on the SQLite database (Banco) and comes back as COLMETADATA, ROW and DONE, or as ERROR and DONE.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Serves each loopback client on its own background thread, joining packets into messages and
''' answering with a fixed PRELOGIN reply, a fixed LOGINACK, or the results of each SQL batch from
''' Banco.
''' </summary>
Public Class Tds
    Private Const Resposta As Byte = &H4
    Private Const TamanhoPacote As Integer = 4096

    Public Shared Sub Escuta(ByVal Porta As Integer)
        Dim Ouvinte As New TcpListener(IPAddress.Loopback, Porta)
        Ouvinte.Start()
        Dim Laco As New Thread(
            Sub()
                Do
                    Dim Cliente = Ouvinte.AcceptTcpClient()
                    Dim Sessao As New Thread(Sub() Atende(Cliente)) With {.IsBackground = True}
                    Sessao.Start()
                Loop
            End Sub) With {.IsBackground = True}
        Laco.Start()
    End Sub

    Private Shared Sub Atende(ByVal Cliente As TcpClient)
        Try
            Using Fluxo = Cliente.GetStream()
                Do
                    Dim Tipo As Byte
                    Dim Dados = LeMensagem(Fluxo, Tipo)
                    If Dados Is Nothing Then Exit Do
                    ' Message types other than PRELOGIN, LOGIN7 and SQL batch, such as RPC or
                    ' attention, get no answer here, while SQL Server answers them.
                    Select Case Tipo
                        Case &H12 : Envia(Fluxo, PreLogin())
                        ' The LOGIN7 body is ignored, so any user and password get in and no
                        ' ENVCHANGE tokens follow. SQL Server instead checks the login and reports
                        ' the database, language and packet size.
                        Case &H10 : Envia(Fluxo, Login())
                        Case &H1 : Envia(Fluxo, Lote(Dados))
                    End Select
                Loop
            End Using
        Catch ex As IOException
        Finally
            Cliente.Close()
        End Try
    End Sub

    ''' <summary>Junta os pacotes de uma mensagem até o fim (status 1); Nothing quando a conexão fecha.</summary>
    Private Shared Function LeMensagem(ByVal Fluxo As Stream, ByRef Tipo As Byte) As Byte()
        Dim Mensagem As New MemoryStream
        Do
            Dim Cabecalho = Le(Fluxo, 8)
            If Cabecalho Is Nothing Then Return Nothing
            Tipo = Cabecalho(0)
            Dim Corpo = Le(Fluxo, (CInt(Cabecalho(2)) << 8 Or Cabecalho(3)) - 8)
            If Corpo Is Nothing Then Return Nothing
            Mensagem.Write(Corpo, 0, Corpo.Length)
            If (Cabecalho(1) And 1) = 1 Then Return Mensagem.ToArray()
        Loop
    End Function

    Private Shared Function Le(ByVal Fluxo As Stream, ByVal Tamanho As Integer) As Byte()
        Dim Buffer(Tamanho - 1) As Byte
        Dim Lidos = 0
        While Lidos < Tamanho
            Dim n = Fluxo.Read(Buffer, Lidos, Tamanho - Lidos)
            If n = 0 Then Return Nothing
            Lidos += n
        End While
        Return Buffer
    End Function

    Private Shared Sub Envia(ByVal Fluxo As Stream, ByVal Dados As Byte())
        Dim Posicao = 0
        Dim Numero As Byte = 1
        Do
            Dim Parte = Math.Min(Dados.Length - Posicao, TamanhoPacote - 8)
            Dim Ultimo = Posicao + Parte = Dados.Length
            Dim Tamanho = Parte + 8
            Dim Cabecalho As Byte() = {Resposta, CByte(If(Ultimo, 1, 0)), CByte(Tamanho >> 8), CByte(Tamanho And &HFF), 0, 0, Numero, 0}
            Fluxo.Write(Cabecalho, 0, 8)
            Fluxo.Write(Dados, Posicao, Parte)
            Posicao += Parte
            Numero = CByte((Numero + 1) And &HFF)
            If Ultimo Then Exit Do
        Loop
        Fluxo.Flush()
    End Sub

    ''' <summary>VERSION e ENCRYPTION, esta com 2: sem criptografia.</summary>
    Private Shared Function PreLogin() As Byte()
        Return New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 11, 0, 0, 0, 0, 0, 2}
    End Function

    ''' <summary>LOGINACK de TDS 7.4, depois DONE.</summary>
    Private Shared Function Login() As Byte()
        Dim E As New Escritor
        Dim Nome = Encoding.Unicode.GetBytes("Servidor")
        E.Byte1(&HAD)
        E.Int2(1 + 4 + 1 + Nome.Length + 4)
        E.Byte1(1)
        E.Bytes(New Byte() {&H74, 0, 0, 4})
        E.Byte1(Nome.Length \ 2)
        E.Bytes(Nome)
        E.Bytes(New Byte() {11, 0, 0, 0})
        E.Done(0, 0)
        Return E.ToArray()
    End Function

    ''' <summary>Um SQL batch: pula ALL_HEADERS, roda o texto e escreve resultados ou o erro.</summary>
    Private Shared Function Lote(ByVal Dados As Byte()) As Byte()
        Dim Inicio = BitConverter.ToInt32(Dados, 0)
        Dim Sql = Encoding.Unicode.GetString(Dados, Inicio, Dados.Length - Inicio)
        Dim E As New Escritor
        Try
            Dim Afetadas As Integer
            Dim Resultados = Banco.Executa(Sql, Afetadas)
            If Resultados.Count = 0 Then E.Done(&H10, Afetadas)
            For r = 0 To Resultados.Count - 1
                Escreve(E, Resultados(r))
                E.Done(If(r < Resultados.Count - 1, &H11, &H10), Resultados(r).Linhas.Count)
            Next
        Catch ex As Exception
            E = New Escritor
            Dim Texto = Encoding.Unicode.GetBytes(ex.Message)
            E.Byte1(&HAA)
            E.Int2(4 + 1 + 1 + 2 + Texto.Length + 1 + 1 + 4)
            E.Int4(50000)
            E.Byte1(1)
            E.Byte1(16)
            E.Int2(Texto.Length \ 2)
            E.Bytes(Texto)
            E.Byte1(0)
            E.Byte1(0)
            E.Int4(1)
            E.Done(2, 0)
        End Try
        Return E.ToArray()
    End Function

    ''' <summary>COLMETADATA e um ROW por linha: bigint, float ou nvarchar(max).</summary>
    Private Shared Sub Escreve(ByVal E As Escritor, ByVal R As Resultado)
        E.Byte1(&H81)
        E.Int2(R.Nomes.Count)
        For i = 0 To R.Nomes.Count - 1
            E.Int4(0)
            E.Int2(1)
            Select Case R.Tipos(i)
                Case TipoColuna.Inteiro : E.Bytes(New Byte() {&H26, 8})
                Case TipoColuna.Real : E.Bytes(New Byte() {&H6D, 8})
                Case TipoColuna.Texto : E.Bytes(New Byte() {&HE7, &HFF, &HFF, 9, 4, &HD0, 0, &H34})
            End Select
            Dim Nome = Encoding.Unicode.GetBytes(Left(R.Nomes(i), 128))
            E.Byte1(Nome.Length \ 2)
            E.Bytes(Nome)
        Next
        For Each Linha In R.Linhas
            E.Byte1(&HD1)
            For i = 0 To Linha.Length - 1
                Dim V = Linha(i)
                If R.Tipos(i) = TipoColuna.Texto Then
                    If V Is Nothing Then
                        E.Int8(-1)
                    Else
                        Dim Texto = Encoding.Unicode.GetBytes(Convert.ToString(V, Globalization.CultureInfo.InvariantCulture))
                        E.Int8(Texto.Length)
                        If Texto.Length > 0 Then
                            E.Int4(Texto.Length)
                            E.Bytes(Texto)
                        End If
                        E.Int4(0)
                    End If
                ElseIf V Is Nothing Then
                    E.Byte1(0)
                Else
                    E.Byte1(8)
                    If R.Tipos(i) = TipoColuna.Inteiro Then E.Int8(CLng(V)) Else E.Bytes(BitConverter.GetBytes(CDbl(V)))
                End If
            Next
        Next
    End Sub

    Private Class Escritor
        Inherits MemoryStream

        Public Sub Byte1(ByVal V As Integer)
            WriteByte(CByte(V And &HFF))
        End Sub
        Public Sub Bytes(ByVal V As Byte())
            Write(V, 0, V.Length)
        End Sub
        Public Sub Int2(ByVal V As Integer)
            Bytes(BitConverter.GetBytes(CUShort(V And &HFFFF)))
        End Sub
        Public Sub Int4(ByVal V As Integer)
            Bytes(BitConverter.GetBytes(V))
        End Sub
        Public Sub Int8(ByVal V As Long)
            Bytes(BitConverter.GetBytes(V))
        End Sub
        ''' <summary>DONE: status, comando 0xC1 (SELECT) e o número de linhas.</summary>
        Public Sub Done(ByVal Status As Integer, ByVal Linhas As Long)
            Byte1(&HFD)
            Int2(Status)
            ' The command is always SELECT, even for INSERT or DDL.
            Int2(&HC1)
            Int8(Linhas)
        End Sub
    End Class
End Class
