' Stand-in for the remote web service Servico2.asmx (SOAP 1.1, document/literal), on loopback
' through System.Net.HttpListener. Its two operations, Retorna_Selecao and Retorna_Selecao_1_18,
' run ComandoSQL on the same SQLite database as the SQL Server stand-in and answer with the
' DataSet (schema, then diffgram) inside the Result element, or with a SOAP Fault.
Imports System.Data
Imports System.Net
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Runs the ComandoSQL text of each request, one at a time, through Banco.Executa and wraps the
''' DataSet, or a Fault with status 500, in a UTF-8 envelope.
''' </summary>
Public Class Soap
    Private Const Envelope As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const Servico As String = "http://tempuri.org/ServicoSelleRioNetNovo/Servico2"

    Public Shared Sub Escuta(ByVal Prefixo As String)
        Dim Ouvinte As New HttpListener
        Ouvinte.Prefixes.Add(Prefixo)
        Ouvinte.Start()
        Dim Laco As New Threading.Thread(
            Sub()
                Do
                    Atende(Ouvinte.GetContext())
                Loop
            End Sub) With {.IsBackground = True}
        Laco.Start()
    End Sub

    Private Shared Sub Atende(ByVal Contexto As HttpListenerContext)
        Dim Saida As New MemoryStream
        Using W = XmlWriter.Create(Saida, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            W.WriteStartElement("soap", "Envelope", Envelope)
            W.WriteStartElement("soap", "Body", Envelope)
            Try
                Dim Pedido As New XmlDocument
                Pedido.Load(Contexto.Request.InputStream)
                ' Whatever element opens the Body is answered as the operation, and SOAPAction is
                ' ignored. An ASMX service instead refuses operations it does not declare.
                Dim Operacao = CType(Pedido.GetElementsByTagName("Body", Envelope)(0).FirstChild, XmlElement)
                Dim Conjunto = ConjuntoDeDados(Banco.Executa(Operacao("ComandoSQL", Servico).InnerText, 0))
                W.WriteStartElement(Operacao.LocalName & "Response", Servico)
                W.WriteStartElement(Operacao.LocalName & "Result", Servico)
                CType(Conjunto, IXmlSerializable).WriteXml(W)
                W.WriteEndElement()
                W.WriteEndElement()
            Catch ex As Exception
                Contexto.Response.StatusCode = 500
                W.WriteStartElement("soap", "Fault", Envelope)
                W.WriteElementString("faultcode", "soap:Server")
                W.WriteElementString("faultstring", ex.Message)
                W.WriteElementString("detail", "")
                W.WriteEndElement()
            End Try
            W.WriteEndElement()
            W.WriteEndElement()
        End Using
        Contexto.Response.ContentType = "text/xml; charset=utf-8"
        Contexto.Response.ContentLength64 = Saida.Length
        Contexto.Response.OutputStream.Write(Saida.ToArray(), 0, CInt(Saida.Length))
        Contexto.Response.Close()
    End Sub

    ''' <summary>Uma tabela por conjunto de resultados, "Table", "Table1"..., como o Fill as nomeia.</summary>
    Private Shared Function ConjuntoDeDados(ByVal Resultados As List(Of Resultado)) As DataSet
        Dim Conjunto As New DataSet("NewDataSet")
        For Each R In Resultados
            Dim Tabela = Conjunto.Tables.Add("Table" & If(Conjunto.Tables.Count = 0, "", CStr(Conjunto.Tables.Count)))
            For i = 0 To R.Nomes.Count - 1
                Dim Tipo = If(R.Tipos(i) = TipoColuna.Inteiro, GetType(Long), If(R.Tipos(i) = TipoColuna.Real, GetType(Double), GetType(String)))
                Tabela.Columns.Add(If(R.Nomes(i) = "" OrElse Tabela.Columns.Contains(R.Nomes(i)), "Column" & (i + 1), R.Nomes(i)), Tipo)
            Next
            For Each Linha In R.Linhas
                Tabela.Rows.Add(Array.ConvertAll(Linha, Function(V) If(V, DBNull.Value)))
            Next
        Next
        Conjunto.AcceptChanges()
        Return Conjunto
    End Function
End Class
