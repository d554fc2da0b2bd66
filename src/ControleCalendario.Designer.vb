Imports DevExpress.XtraEditors


Partial Public Class ControleCalendario
    Inherits System.Windows.Forms.UserControl

    Public WithEvents _lblDia_18 As System.Windows.Forms.Label
    Public WithEvents _lblValor_18 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_18 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_17 As System.Windows.Forms.Label
    Public WithEvents _lblValor_17 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_17 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_16 As System.Windows.Forms.Label
    Public WithEvents _lblValor_16 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_16 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_15 As System.Windows.Forms.Label
    Public WithEvents _lblDia_15 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_15 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_14 As System.Windows.Forms.Label
    Public WithEvents _lblValor_14 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_14 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_13 As System.Windows.Forms.Label
    Public WithEvents _lblDia_13 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_13 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_12 As System.Windows.Forms.Label
    Public WithEvents _lblDia_12 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_12 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_11 As System.Windows.Forms.Label
    Public WithEvents _lblValor_11 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_11 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_10 As System.Windows.Forms.Label
    Public WithEvents _lblValor_10 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_10 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_9 As System.Windows.Forms.Label
    Public WithEvents _lblValor_9 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_9 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_8 As System.Windows.Forms.Label
    Public WithEvents _lblDia_8 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_8 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_7 As System.Windows.Forms.Label
    Public WithEvents _lblDia_7 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_7 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_6 As System.Windows.Forms.Label
    Public WithEvents _lblValor_6 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_6 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_5 As System.Windows.Forms.Label
    Public WithEvents _lblValor_5 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_5 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_4 As System.Windows.Forms.Label
    Public WithEvents _lblDia_4 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_4 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_3 As System.Windows.Forms.Label
    Public WithEvents _lblDia_3 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_3 As System.Windows.Forms.Panel
    Public WithEvents _lblValor_2 As System.Windows.Forms.Label
    Public WithEvents _lblDia_2 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_2 As System.Windows.Forms.Panel
    Public WithEvents _lblDia_1 As System.Windows.Forms.Label
    Public WithEvents _lblValor_1 As System.Windows.Forms.Label
    Public WithEvents _PainelDia_1 As System.Windows.Forms.Panel
    Friend WithEvents txtMes As System.Windows.Forms.TextBox
    Friend WithEvents txtAno As System.Windows.Forms.TextBox
    Friend WithEvents PbAno As Arcadia.PowerTouch.PowerButton
    Friend WithEvents txtCorFundoOriginal As System.Windows.Forms.TextBox

    Public WithEvents lblDomingo As System.Windows.Forms.Label
    Public WithEvents lblSegunda As System.Windows.Forms.Label
    Public WithEvents lblTerca As System.Windows.Forms.Label
    Public WithEvents lblQuarta As System.Windows.Forms.Label
    Public WithEvents lblQuinta As System.Windows.Forms.Label
    Public WithEvents lblSexta As System.Windows.Forms.Label
    Public WithEvents lblSabado As System.Windows.Forms.Label
    Friend WithEvents PBTotal As Arcadia.PowerTouch.PowerButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
