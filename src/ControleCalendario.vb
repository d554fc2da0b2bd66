' A Windows Forms user control for a calendar: designer-created buttons, text boxes and VB6-style
' panel and label arrays make up its interface. Callers read the chosen value and date through two
' properties that return the text boxes' current text.
Partial Public Class ControleCalendario
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents PowerButtonMenuItem4 As Arcadia.PowerTouch.PowerButtonMenuItem
    Friend WithEvents PowerButtonAnterior As Arcadia.PowerTouch.PowerButton
    Friend WithEvents PowerButtonMenuItem5 As Arcadia.PowerTouch.PowerButtonMenuItem
    Friend WithEvents PowerButtonProximo As Arcadia.PowerTouch.PowerButton
    Friend WithEvents txtValor As System.Windows.Forms.TextBox
    Friend WithEvents txtData As System.Windows.Forms.TextBox
    Friend WithEvents PBMes As Arcadia.PowerTouch.PowerButton
    Friend WithEvents txtPanelSelecionado As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These are VB6 compatibility control arrays, so each day's panel and label is reached by an
    ''' index.
    ''' </summary>
    Public WithEvents PainelDia As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents lblDia As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Conexao As String
    Private Selecao As String
    Private Selecao2 As String
    Private CampoData As String
    Private TemWebService As Boolean
    Private SelecionaAno As Boolean
    Private CasasDecimais As Boolean
    Private PagoTodos As String
    Private Pago As String
    Private UsuarioWS As String
    Private SenhaWS As String
    Private LojaWS As String

    ''' <summary>
    ''' The getter reads txtValor.Text at call time, so it returns whatever the text box currently
    ''' shows.
    ''' </summary>
    Public Property ExibeValorSelecionado() As String
        Get
            Return txtValor.Text
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property ExibeDataSelecionado() As String
        Get
            Return txtData.Text
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent creates the controls, so it must run before the properties read txtValor
    ''' or txtData.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose; the null check covers a
        ' control that never created a container.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base control is disposed in both cases.
        MyBase.Dispose(disposing)
    End Sub
End Class
