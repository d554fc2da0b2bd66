' Ajuda dos testes: um formulário que hospeda o ControleCalendario como um programa faria.
Public NotInheritable Class Hospedeiro
    Implements IDisposable

    Public ReadOnly Formulario As New Form
    Public ReadOnly Controle As New CalendarioSelleRioNet.ControleCalendario

    ''' <summary>Mostra o controle; com mês e ano, antes do Load, como MesAtual e AnoAtual.</summary>
    Public Sub New(Optional ByVal Mes As String = Nothing, Optional ByVal Ano As String = Nothing)
        If Mes IsNot Nothing Then Controle.MesAtual(Mes)
        If Ano IsNot Nothing Then Controle.AnoAtual(Ano)
        Formulario.ClientSize = Controle.Size
        Formulario.Controls.Add(Controle)
        Formulario.Show()
        Application.DoEvents()
    End Sub

    Public Function Texto(ByVal Nome As String) As String
        Return Controle.Controls(Nome).Text
    End Function

    Public Function Valor(ByVal Celula As Integer) As String
        Return Controle.lblValor(Celula).Text
    End Function

    Public Sub Clica(ByVal Controle As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Controle, {EventArgs.Empty})
    End Sub

    ''' <summary>Roda a ação e fecha a caixa de mensagem que ela abrir; devolve o texto da caixa.</summary>
    Public Function FechaMensagem(ByVal Acao As Action) As String
        Dim Mensagem As String = Nothing
        Dim Relogio As New Timer With {.Interval = 100}
        AddHandler Relogio.Tick,
            Sub()
                For Each Aberto As Form In Application.OpenForms
                    If Aberto IsNot Formulario Then
                        Mensagem = Aberto.Text & ": " & TextoDaCaixa(Aberto)
                        Relogio.Stop()
                        Aberto.Close()
                        Exit For
                    End If
                Next
            End Sub
        Relogio.Start()
        Acao()
        Relogio.Dispose()
        Return Mensagem
    End Function

    Private Shared Function TextoDaCaixa(ByVal Caixa As Form) As String
        Dim Campo = Caixa.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(Campo Is Nothing, "", CStr(Campo.GetValue(Caixa)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Formulario.Dispose()
    End Sub
End Class
