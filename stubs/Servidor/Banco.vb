' Part of the stand-in for SQL Server: the SQL that the stand-in receives runs on SQLite
' (Mono.Data.Sqlite), with Month, Year and Day added as SQL Server has them.
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>Um conjunto de resultados: nomes e tipos das colunas e as linhas.</summary>
Public Class Resultado
    Public Nomes As New List(Of String)
    Public Tipos As New List(Of TipoColuna)
    Public Linhas As New List(Of Object())
End Class

Public Enum TipoColuna
    Inteiro
    Real
    Texto
End Enum

Public Class Banco
    Private Shared Conexao As SqliteConnection

    Public Shared Sub Abre(ByVal Arquivo As String)
        SqliteFunction.RegisterFunction(GetType(FuncaoMes))
        SqliteFunction.RegisterFunction(GetType(FuncaoAno))
        SqliteFunction.RegisterFunction(GetType(FuncaoDia))
        Conexao = New SqliteConnection("Data Source=" & Arquivo)
        Conexao.Open()
    End Sub

    ''' <summary>
    ''' Roda o SQL e devolve cada conjunto de resultados que ele dá, com as linhas afetadas.
    ''' O tipo de cada coluna vem dos valores: texto vence real, real vence inteiro.
    ''' </summary>
    Public Shared Function Executa(ByVal Sql As String, ByRef Afetadas As Integer) As List(Of Resultado)
        Dim Resultados As New List(Of Resultado)
        SyncLock Conexao
            Using Comando As New SqliteCommand(Sql, Conexao), Leitor = Comando.ExecuteReader()
                Do
                    If Leitor.FieldCount > 0 Then
                        Dim R As New Resultado
                        For i = 0 To Leitor.FieldCount - 1
                            R.Nomes.Add(Leitor.GetName(i))
                            R.Tipos.Add(TipoColuna.Inteiro)
                        Next
                        While Leitor.Read()
                            Dim Linha(Leitor.FieldCount - 1) As Object
                            For i = 0 To Leitor.FieldCount - 1
                                Linha(i) = Valor(Leitor.GetValue(i))
                                If TypeOf Linha(i) Is String Then
                                    R.Tipos(i) = TipoColuna.Texto
                                ElseIf TypeOf Linha(i) Is Double AndAlso R.Tipos(i) = TipoColuna.Inteiro Then
                                    R.Tipos(i) = TipoColuna.Real
                                End If
                            Next
                            R.Linhas.Add(Linha)
                        End While
                        For i = 0 To R.Tipos.Count - 1
                            Dim Coluna = i
                            If R.Linhas.TrueForAll(Function(L) L(Coluna) Is Nothing) Then R.Tipos(i) = TipoColuna.Texto
                        Next
                        Resultados.Add(R)
                    End If
                Loop While Leitor.NextResult()
                Afetadas = Math.Max(Leitor.RecordsAffected, 0)
            End Using
        End SyncLock
        Return Resultados
    End Function

    ''' <summary>Um valor do SQLite como Long, Double, String ou Nothing.</summary>
    Private Shared Function Valor(ByVal V As Object) As Object
        If V Is Nothing OrElse TypeOf V Is DBNull Then Return Nothing
        Select Case Type.GetTypeCode(V.GetType())
            Case TypeCode.Boolean, TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64
                Return Convert.ToInt64(V)
            Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                Return Convert.ToDouble(V)
            Case TypeCode.DateTime
                Return CType(V, DateTime).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Case Else
                Return Convert.ToString(V, CultureInfo.InvariantCulture)
        End Select
    End Function
End Class

''' <summary>As funções de data do SQL Server: a parte da data do argumento; de NULL, NULL.</summary>
Public MustInherit Class FuncaoDeData
    Inherits SqliteFunction

    Protected MustOverride Function Parte(ByVal D As DateTime) As Integer

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Dim V = args(0)
        If V Is Nothing OrElse TypeOf V Is DBNull Then Return DBNull.Value
        If TypeOf V Is DateTime Then Return Parte(CType(V, DateTime))
        Return Parte(DateTime.Parse(Convert.ToString(V, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture))
    End Function
End Class

<SqliteFunction(Name:="Month", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FuncaoMes
    Inherits FuncaoDeData
    Protected Overrides Function Parte(ByVal D As DateTime) As Integer
        Return D.Month
    End Function
End Class

<SqliteFunction(Name:="Year", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FuncaoAno
    Inherits FuncaoDeData
    Protected Overrides Function Parte(ByVal D As DateTime) As Integer
        Return D.Year
    End Function
End Class

<SqliteFunction(Name:="Day", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FuncaoDia
    Inherits FuncaoDeData
    Protected Overrides Function Parte(ByVal D As DateTime) As Integer
        Return D.Day
    End Function
End Class
