' Stand-in for PanelArray and LabelArray of Microsoft.VisualBasic.Compatibility.VB6, the VB6
' compatibility library, which is not to be had here. A control array maps an index to a control
' and back, and raises the Click, DoubleClick, MouseLeave and MouseMove of every control put into
' it, with that control as sender.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Controles As New Dictionary(Of Short, T)
        Private ReadOnly Indices As New Dictionary(Of T, Short)

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseLeave As EventHandler
        Public Event MouseMove As MouseEventHandler

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Controles(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal Controle As T, ByVal Index As Short)
            Controles(Index) = Controle
            Indices(Controle) = Index
            AddHandler Controle.Click, Sub(sender, e) RaiseEvent Click(sender, e)
            AddHandler Controle.DoubleClick, Sub(sender, e) RaiseEvent DoubleClick(sender, e)
            AddHandler Controle.MouseLeave, Sub(sender, e) RaiseEvent MouseLeave(sender, e)
            AddHandler Controle.MouseMove, Sub(sender, e) RaiseEvent MouseMove(sender, e)
        End Sub

        Public Function GetIndex(ByVal Controle As T) As Short
            Return Indices(Controle)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelArray
        Inherits ControlArray(Of Panel)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
