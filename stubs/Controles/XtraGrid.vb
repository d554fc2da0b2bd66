' Stand-in for DevExpress XtraGrid, an outside grid library that is not to be had here.
' The calendar keeps its grid hidden and only hands it the query's table as DataSource, so these
' classes keep what the designer code and the calendar set on them and draw nothing.
Namespace DevExpress.Utils
    Public Enum FormatType
        DateTime
    End Enum

    Public Class FormatInfo
        Public Property FormatString As String
        Public Property FormatType As FormatType
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Public Property DataSource As Object
        Public Property MainView As Views.Base.BaseView
        Public ReadOnly Property EmbeddedNavigator As New Control
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Implements ISupportInitialize

        Public Property Name As String
        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits Base.BaseView

        Public ReadOnly Property Columns As New List(Of Columns.GridColumn)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Public Property Caption As String
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer
    End Class
End Namespace
