Option Strict Off
Option Explicit On 
Partial Public Class ControleCalendario
	Inherits System.Windows.Forms.UserControl
	
	
	''' <summary>
	''' As a VB6-style control array, a handler on lblValor gets the events of every label
	''' registered in it, and the sender's index tells which one raised them. This lets click and
	''' double-click on a day's value be handled once for all cells.
	''' </summary>
	Public WithEvents lblValor As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Each day cell is a trio sharing one suffix: a _PainelDia panel holding a _lblDia label and a
    ''' _lblValor label. The highest suffix is 42, six weeks of seven days, enough for any month
    ''' whatever weekday it starts on.
    ''' </summary>
    Public WithEvents _lblDia_42 As System.Windows.Forms.Label
	''' <summary>
	''' Because the field is declared WithEvents, assigning another Label to it moves every
	''' Handles-bound handler from the old label to the new one, and assigning Nothing detaches
	''' them, so these fields must keep pointing at the labels actually shown.
	''' </summary>
	Public WithEvents _lblValor_42 As System.Windows.Forms.Label
	''' <summary>
	''' A click over a child label is raised by that label, not by the panel beneath it, so code
	''' that must react to a click anywhere in a day cell has to listen on both labels as well as on
	''' the panel.
	''' </summary>
	Public WithEvents _PainelDia_42 As System.Windows.Forms.Panel
	''' <summary>
	''' Within a trio the declaration order changes from one suffix to the next, here value before
	''' day. Field order in the class affects neither layout nor event order, so it can be left as
	''' it is and need not be matched.
	''' </summary>
	Public WithEvents _lblValor_41 As System.Windows.Forms.Label
	Public WithEvents _lblDia_41 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_41 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_40 As System.Windows.Forms.Label
	Public WithEvents _lblDia_40 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_40 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_39 As System.Windows.Forms.Label
	Public WithEvents _lblValor_39 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_39 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_38 As System.Windows.Forms.Label
	Public WithEvents _lblValor_38 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_38 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_37 As System.Windows.Forms.Label
	Public WithEvents _lblValor_37 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_37 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_36 As System.Windows.Forms.Label
	Public WithEvents _lblDia_36 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_36 As System.Windows.Forms.Panel
	''' <summary>
	''' Declaring a field does not create its control. Each field stays Nothing until a Label or
	''' Panel is assigned to it, and reading any property before then throws a
	''' NullReferenceException.
	''' </summary>
	Public WithEvents _lblDia_35 As System.Windows.Forms.Label
	Public WithEvents _lblValor_35 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_35 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_34 As System.Windows.Forms.Label
	Public WithEvents _lblDia_34 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_34 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_33 As System.Windows.Forms.Label
	Public WithEvents _lblDia_33 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_33 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_32 As System.Windows.Forms.Label
	Public WithEvents _lblValor_32 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_32 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_31 As System.Windows.Forms.Label
	Public WithEvents _lblValor_31 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_31 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_30 As System.Windows.Forms.Label
	Public WithEvents _lblValor_30 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_30 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_29 As System.Windows.Forms.Label
	Public WithEvents _lblDia_29 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_29 As System.Windows.Forms.Panel
	''' <summary>
	''' These fields are Public, so code outside the control can replace them. Replacing a field
	''' neither adds the new control to its panel nor removes the old one, which stays on screen
	''' while the field and its handlers follow the new object.
	''' </summary>
	Public WithEvents _lblDia_28 As System.Windows.Forms.Label
	Public WithEvents _lblValor_28 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_28 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_27 As System.Windows.Forms.Label
	Public WithEvents _lblDia_27 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_27 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_26 As System.Windows.Forms.Label
	Public WithEvents _lblDia_26 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_26 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_25 As System.Windows.Forms.Label
	Public WithEvents _lblValor_25 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_25 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_24 As System.Windows.Forms.Label
	Public WithEvents _lblValor_24 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_24 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_23 As System.Windows.Forms.Label
	Public WithEvents _lblValor_23 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_23 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_22 As System.Windows.Forms.Label
	Public WithEvents _lblDia_22 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_22 As System.Windows.Forms.Panel
	Public WithEvents _lblDia_21 As System.Windows.Forms.Label
	Public WithEvents _lblValor_21 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_21 As System.Windows.Forms.Panel
	Public WithEvents _lblValor_20 As System.Windows.Forms.Label
	Public WithEvents _lblDia_20 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_20 As System.Windows.Forms.Panel
	''' <summary>
	''' Renaming or removing one of these fields causes a compile error in any Handles clause that
	''' names it. Any code that reaches a cell by building its suffix must also stay inside the
	''' suffixes declared for the cells.
	''' </summary>
	Public WithEvents _lblValor_19 As System.Windows.Forms.Label
	Public WithEvents _lblDia_19 As System.Windows.Forms.Label
	Public WithEvents _PainelDia_19 As System.Windows.Forms.Panel
End Class
