Namespace ClassesSelleRioNet
    Public Class ClasseFuncoesGerais
        ''' <summary>
        ''' Lê a chave de uma seção de um arquivo INI. Seção e chave não diferenciam maiúsculas;
        ''' sem o arquivo, a seção ou a chave, devolve o padrão.
        ''' </summary>
        Public Function LeDadoArquivoIni(ByVal Secao As String, ByVal Chave As String, ByVal Padrao As String, ByVal Arquivo As String) As String
            If Not System.IO.File.Exists(Arquivo) Then
                Return Padrao
            End If
            Dim SecaoAtual As String = ""
            For Each Linha As String In System.IO.File.ReadAllLines(Arquivo)
                Linha = Linha.Trim()
                If Linha.StartsWith("[") AndAlso Linha.EndsWith("]") Then
                    SecaoAtual = Linha.Substring(1, Linha.Length - 2).Trim()
                ElseIf String.Equals(SecaoAtual, Secao, StringComparison.OrdinalIgnoreCase) AndAlso Linha.Contains("=") Then
                    Dim Igual As Integer = Linha.IndexOf("="c)
                    If String.Equals(Linha.Substring(0, Igual).Trim(), Chave, StringComparison.OrdinalIgnoreCase) Then
                        Return Linha.Substring(Igual + 1).Trim()
                    End If
                End If
            Next
            Return Padrao
        End Function
    End Class
End Namespace
