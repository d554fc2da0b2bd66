' Draws a month as a grid of 42 day cells and fills their values from a grouped SQL query. The
' query runs either directly through SqlClient or through a web service. The host first passes the
' connection, the query fragments and the options to CarregaDados, which keeps them in shared
' fields, then sets month and year with MesAtual and AnoAtual and calls PreencheCalendario.
' PreencheMes clears the grid with LimpaMes, places each day at its weekday offset, builds the
' query, gets rows from CarregaDadosTotal, and writes per-day values, colours and the month total.
' Clicks on any part of a cell end in PainelDia_Click, and MudaMes steps the month with year
' rollover and redraws.
Imports CalendarioSelleRioNet.ServicoWebRemoto1
Partial Public Class ControleCalendario
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only copies its arguments into the fields read later by PreencheMes and CarregaDadosTotal;
    ''' nothing is queried here, so the grid changes only on the next PreencheMes. It returns False
    ''' only if an assignment throws, and an empty SelecaoExterna makes PreencheMes draw the days
    ''' without running any query.
    ''' </summary>
    Public Function CarregaDados(ByVal ConexaoExterna As String, ByVal SelecaoExterna As String, ByVal SelecaoWhere As String, ByVal CampoDataExterna As String, ByVal TemWebServiceExterna As Boolean, ByVal PagoExterna As String, ByVal PagoTodosExterna As String, ByVal UsarAno As Boolean, ByVal UsarCasasDecimais As Boolean, ByVal UsuarioWebService As String, ByVal SenhaWebService As String, ByVal LojaWebService As String) As Boolean
        Try
            UsuarioWS = UsuarioWebService
            SenhaWS = SenhaWebService
            LojaWS = LojaWebService
            Conexao = ConexaoExterna
            Selecao = SelecaoExterna
            Selecao2 = SelecaoWhere
            TemWebService = TemWebServiceExterna
            CampoData = CampoDataExterna
            CarregaDados = True
            PagoTodos = PagoTodosExterna
            Pago = PagoExterna
            CasasDecimais = UsarCasasDecimais
            SelecionaAno = UsarAno
        Catch ex As Exception
            CarregaDados = False
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Defaults month and year to the current date only when the host has not set them already,
    ''' then shows an empty grid; filling in values is left to a later PreencheCalendario or MudaMes
    ''' call.
    ''' </summary>
    Private Sub ControleCalendario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If txtMes.Text = "" Then
            txtMes.Text = Now.Month
        End If
        If txtAno.Text = "" Then
            txtAno.Text = Now.Year
        End If
        txtPanelSelecionado.Text = ""
        LimpaMes()
    End Sub
    ''' <summary>
    ''' A month outside 1 to 12, or non-numeric text for which Val gives 0, matches no case and
    ''' leaves PBMes with its previous name, while the year text is still copied.
    ''' </summary>
    Public Function ConverteMes()
        Try
            If txtMes.Text <> "" Then
                Select Case Val(txtMes.Text)
                    Case 1
                        PBMes.Text = "Janeiro"
                    Case 2
                        PBMes.Text = "Fevereiro"
                    Case 3
                        PBMes.Text = "Março"
                    Case 4
                        PBMes.Text = "Abril"
                    Case 5
                        PBMes.Text = "Maio"
                    Case 6
                        PBMes.Text = "Junho"
                    Case 7
                        PBMes.Text = "Julho"
                    Case 8
                        PBMes.Text = "Agosto"
                    Case 9
                        PBMes.Text = "Setembro"
                    Case 10
                        PBMes.Text = "Outubro"
                    Case 11
                        PBMes.Text = "Novembro"
                    Case 12
                        PBMes.Text = "Dezembro"
                End Select
                PbAno.Text = txtAno.Text
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Resets all 42 cells, including those outside the month, to blank, grey and disabled, so a
    ''' cell cannot be clicked until PreencheMes enables the days of the new month.
    ''' </summary>
    Public Function LimpaMes()
        For y As Integer = 1 To 42
            lblDia(y).Text = ""
            lblValor(y).Text = ""
            PainelDia(y).BackColor = Color.LightGray
            PainelDia(y).Enabled = False
            lblDia(y).ForeColor = Color.Navy
            lblValor(y).ForeColor = Color.Navy

        Next
        PBTotal.Text = ""
        ' The selected cell is cleared above, so no index is kept for the next click to restore.
        txtPanelSelecionado.Text = ""
    End Function

    Public Function PreencheMes()
        Dim DiasNoMes As Integer, _
            DiaInicial As Integer, _
            i As Integer
        Dim DS As DataSet

        LimpaMes()
        ' The text boxes reach DaysInMonth through implicit conversion, so non-numeric or
        ' out-of-range text throws here; MudaMes catches that and falls back to the current month,
        ' while other callers receive the exception.
        DiasNoMes = System.DateTime.DaysInMonth(txtAno.Text, txtMes.Text)
        ConverteMes()
        ' The first of the month is built as day/month/year text and parsed by CDate under the
        ' current culture; its DayOfWeek, 0 for Sunday to 6 for Saturday, is the number of leading
        ' empty cells.
        DiaInicial = CDate("1" _
                         & "/" & txtMes.Text & "/" & txtAno.Text).DayOfWeek
        '0= domingo a 6 = sábado
        For i = 1 To DiasNoMes
            ' Day i goes to cell i + DiaInicial; a month starting on a Wednesday gives DiaInicial
            ' 3, so day 1 is cell 4 and day 31 is cell 34, and the largest possible index, 31 + 6
            ' = 37, stays within the 42 cells.
            lblDia(i + DiaInicial).Text = i
            Select Case (i + DiaInicial)
                ' Cells 1, 8, 15 and so on form the first (Sunday) column and 7, 14, 21 and so on
                ' the seventh (Saturday) column, so these indices shade both weekend columns.
                Case 1, 7, 8, 14, 15, 21, 22, 28, 29, 35, 36, 42 'fds
                    PainelDia(i + DiaInicial).BackColor = SystemColors.InactiveCaption
                Case Else
                    PainelDia(i + DiaInicial).BackColor = Color.WhiteSmoke
            End Select
            PainelDia(i + DiaInicial).Enabled = True
        Next
        Dim selecaoTotal As String
        ' Selecao2 is spliced between the month and year conditions and the Group by, so it has to
        ' be empty or a fragment that continues the Where clause, such as one starting with "and".
        If Selecao <> "" Then
            If PagoTodos = "Todos" Then
                If SelecionaAno Then
                    selecaoTotal = Selecao & " Where Month([" & CampoData & "])=" & CInt(txtMes.Text) & " and Year([" & CampoData & "])=" & CInt(txtAno.Text) & Selecao2 & " Group by  [" & CampoData & "] "
                Else
                    selecaoTotal = Selecao & " Where Month([" & CampoData & "])=" & CInt(txtMes.Text) & Selecao2 & " Group by  Day([" & CampoData & "])"
                End If
            Else
                If SelecionaAno Then
                    selecaoTotal = Selecao & " Where Month([" & CampoData & "])=" & CInt(txtMes.Text) & " and Year([" & CampoData & "])=" & CInt(txtAno.Text) & " and " & Pago & "=0 " & Selecao2 & " Group by  [" & CampoData & "] "
                Else
                    selecaoTotal = Selecao & " Where Month([" & CampoData & "])=" & CInt(txtMes.Text) & " and " & Pago & "=0 " & Selecao2 & " Group by  Day([" & CampoData & "])"
                End If
            End If

            DS = CarregaDadosTotal(Conexao, selecaoTotal, TemWebService)
            ' A failed query has already shown its message and returns Nothing: the days stay without values.
            If DS Is Nothing Then Exit Function
            GridControl1.DataSource = DS.Tables(0)

            Dim TotalMes As Double = 0
            For i = 0 To DS.Tables(0).Rows.Count - 1
                Dim Dia As String
                ' Rows are read by position: column 0 must be the day of the month, because it
                ' picks the cell as Dia + DiaInicial and builds a date, and column 1 must be the
                ' numeric amount; with DiaInicial 3, a row for day 10 is written into cell 13.
                Dia = DS.Tables(0).Rows(i).Item(0)
                If CasasDecimais = True Then
                    lblValor(CType(Dia, Double) + DiaInicial).Text = FormatNumber(DS.Tables(0).Rows(i).Item(1), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                Else
                    lblValor(CType(Dia, Double) + DiaInicial).Text = DS.Tables(0).Rows(i).Item(1)
                End If
                TotalMes += DS.Tables(0).Rows(i).Item(1)
                If CDate(DS.Tables(0).Rows(i).Item(0) & "/" & _
                         txtMes.Text & "/" & txtAno.Text) < Now() Then
                    If PagoTodos = "Todos" Then
                        PainelDia(CType(Dia, Double) + DiaInicial).BackColor = Color.DarkSeaGreen
                    Else
                        PainelDia(CType(Dia, Double) + DiaInicial).BackColor = Color.Red
                    End If
                Else
                    If PagoTodos = "Todos" Then
                        PainelDia(CType(Dia, Double) + DiaInicial).BackColor = Color.DarkSeaGreen
                    End If
                End If
            Next
            If CasasDecimais = True Then
                PBTotal.Text = FormatNumber(TotalMes, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            Else
                PBTotal.Text = TotalMes
            End If
            DS.Dispose()
        End If
    End Function

    ''' <summary>
    ''' Runs the query straight through a SqlDataAdapter into a table named "Contas a Pagar" and
    ''' returns the whole DataSet; unlike CarregaDadosTotal it has no web-service path and lets any
    ''' exception reach the caller.
    ''' </summary>
    Public Function RetornaDataset(ByVal strconn As String, ByVal consulta As String) As DataSet
        Dim conn As New SqlClient.SqlConnection(strconn)
        ' Cria o DataAdapter. O DataAdapter é especializado em transferir informações entre o banco de dados e o DataSet.
        Dim resultado As New DataSet()
        Dim dataAdapter As New System.Data.SqlClient.SqlDataAdapter(consulta, conn)  'Cria o DataAdapter.
        dataAdapter.Fill(resultado, "Contas a Pagar")
        Dim dataView As DataView = resultado.Tables("Contas a Pagar").DefaultView
        RetornaDataset = resultado
        'Conecta ao banco de dados. Connection.Open não é usado, porque ele é um comando de baixo nível (low-level command).
        conn.Close()
    End Function

    ''' <summary>
    ''' Entry point for the host to redraw the grid for the month and year currently held in txtMes
    ''' and txtAno.
    ''' </summary>
    Public Function PreencheCalendario()
        PreencheMes()
    End Function


    ''' <summary>
    ''' Forwards a click on a day label to the panel with the same control-array index, so the whole
    ''' cell reacts as one; lblValor_Click below does the same for the value label.
    ''' </summary>
    Private Sub lblDia_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblDia.Click
        Try
            Dim Index As Short = lblDia.GetIndex(CType(eventSender, System.Windows.Forms.Label))
            PainelDia_Click(PainelDia.Item(Index), New System.EventArgs())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblValor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblValor.Click
        Try
            Dim Index As Short = lblValor.GetIndex(CType(eventSender, System.Windows.Forms.Label))
            PainelDia_Click(PainelDia.Item(Index), New System.EventArgs())
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a single highlighted cell. The previous cell, whose index is kept as text in
    ''' txtPanelSelecionado, gets back the colour saved in the BackColor of txtCorFundoOriginal, and
    ''' only then is the new cell's colour saved and replaced with the highlight. Clicking the same
    ''' cell twice restores and re-saves its own colour, so its original shade survives. txtData
    ''' receives the clicked date as day/month/year text and txtValor receives the value shown in
    ''' the cell.
    ''' </summary>
    Private Sub PainelDia_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PainelDia.Click
        Dim Index As Short
        Try
            Index = PainelDia.GetIndex(CType(eventSender, System.Windows.Forms.Panel))
            If txtPanelSelecionado.Text <> "" Then
                PainelDia(txtPanelSelecionado.Text).BackColor = txtCorFundoOriginal.BackColor
                lblDia(txtPanelSelecionado.Text).ForeColor = Color.Navy
                lblValor(txtPanelSelecionado.Text).ForeColor = Color.Navy
            End If

            txtPanelSelecionado.Text = Index
            txtCorFundoOriginal.BackColor = PainelDia(Index).BackColor
            PainelDia(Index).BackColor = SystemColors.Highlight
            lblDia(Index).ForeColor = Color.WhiteSmoke
            lblValor(Index).ForeColor = Color.WhiteSmoke
            txtData.Text = lblDia(Index).Text & "/" & txtMes.Text & "/" & txtAno.Text
            txtValor.Text = lblValor(Index).Text

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PainelDia_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles PainelDia.MouseMove

    End Sub

    ''' <summary>
    ''' Returns True only when a cell is selected and its stored index equals Indice; with no
    ''' selection it returns False.
    ''' </summary>
    Public Function ChecaSeIndice(ByVal Indice As Integer) As Boolean
        Try
            ChecaSeIndice = False
            If txtPanelSelecionado.Text <> "" Then
                If Val(txtPanelSelecionado.Text) = Indice Then
                    ChecaSeIndice = True
                End If

            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Sets only the month text; the grid is not redrawn until PreencheCalendario or MudaMes runs,
    ''' and AnoAtual below behaves the same way for the year.
    ''' </summary>
    Public Function MesAtual(ByVal Mes As String)
        txtMes.Text = Mes
    End Function
    Public Function AnoAtual(ByVal Ano As String)
        txtAno.Text = Ano
    End Function

    Private Sub _PainelDia_1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub


    Private Sub PainelDia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PainelDia.MouseLeave

    End Sub

    Private Sub PainelDia_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PainelDia.DoubleClick, lblDia.DoubleClick, lblValor.DoubleClick
    End Sub

    Private Sub _PainelDia_2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' Steps one month forward or back and rolls the year at the ends: December forward gives
    ''' January of the next year, and January back gives December of the previous year. The text
    ''' boxes are combined with numbers through implicit conversion, so a month text of "5" plus 1
    ''' becomes "6". Any exception here or in PreencheMes shows "Data Inválida" and redraws the
    ''' current month.
    ''' </summary>
    Public Sub MudaMes(ByVal Avanca As Boolean)
        Try
            Select Case Val(txtMes.Text)
                Case 1
                    'Janeiro
                    If Avanca Then
                        txtMes.Text += 1
                    Else
                        txtMes.Text = 12
                        txtAno.Text -= 1
                    End If
                Case 12
                    'Dezembro
                    If Avanca Then
                        txtMes.Text = 1
                        txtAno.Text += 1
                    Else
                        txtMes.Text -= 1
                    End If
                Case Else
                    If Avanca Then
                        txtMes.Text += 1
                    Else
                        txtMes.Text -= 1
                    End If
            End Select
            PreencheMes()
        Catch ex As Exception
            MsgBox("Data Inválida", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Calendário")
            txtMes.Text = Now.Month
            txtAno.Text = Now.Year
            PreencheMes()
        End Try 'Formato inválido de data
    End Sub

    ''' <summary>
    ''' The two buttons map to MudaMes, with the previous button stepping back and the next button
    ''' stepping forward.
    ''' </summary>
    Private Sub PowerButtonAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerButtonAnterior.Click

        MudaMes(False)

    End Sub

    Private Sub PowerButtonProximo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerButtonProximo.Click

        MudaMes(True)

    End Sub
    Private Sub _PainelDia_42_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _PainelDia_42.Paint

    End Sub


    Private Sub _PainelDia_32_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _PainelDia_32.Paint

    End Sub
    Private Sub _lblValor_39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _lblValor_39.Click

    End Sub
    ''' <summary>
    ''' Runs the query either through the Servico2 web service, passing UsuarioWS, SenhaWS and
    ''' LojaWS as stored by CarregaDados, or directly through a SqlDataAdapter into a table named
    ''' "Tabela". On any exception it shows the message and returns Nothing, which PreencheMes
    ''' checks before reading rows.
    ''' </summary>
    Public Function CarregaDadosTotal(ByVal strconn As String, ByVal consulta As String, ByVal TemWebService As Boolean) As DataSet
        Dim conn As New SqlClient.SqlConnection(strconn)
        ' Cria o DataAdapter. O DataAdapter é especializado em transferir informações entre o banco de dados e o DataSet.
        Dim resultado As New DataSet()
        Try
            Cursor.Current = Cursors.WaitCursor
            If TemWebService Then
                Dim WS As New Servico2
                CarregaDadosTotal = WS.Retorna_Selecao_1_18(UsuarioWS, SenhaWS, consulta, LojaWS)
            Else
                Dim dataAdapter As New System.Data.SqlClient.SqlDataAdapter(consulta, conn)  'Cria o DataAdapter.

                dataAdapter.Fill(resultado, "Tabela")
                CarregaDadosTotal = resultado
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            'Conecta ao banco de dados. Connection.Open não é usado, porque ele é um comando de baixo nível (low-level command).
            conn.Close()
        End Try
    End Function
    Private Sub _PainelDia_35_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _PainelDia_35.Paint

    End Sub

    Private Sub _PainelDia_21_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _PainelDia_21.Paint

    End Sub

    Private Sub _PainelDia_39_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _PainelDia_39.Paint

    End Sub
End Class
