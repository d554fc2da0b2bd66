Partial Class ControleCalendario
    Inherits System.Windows.Forms.UserControl

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PainelDia = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me._PainelDia_42 = New System.Windows.Forms.Panel()
        Me._lblDia_42 = New System.Windows.Forms.Label()
        Me._lblValor_42 = New System.Windows.Forms.Label()
        Me._PainelDia_41 = New System.Windows.Forms.Panel()
        Me._lblValor_41 = New System.Windows.Forms.Label()
        Me._lblDia_41 = New System.Windows.Forms.Label()
        Me._PainelDia_40 = New System.Windows.Forms.Panel()
        Me._lblValor_40 = New System.Windows.Forms.Label()
        Me._lblDia_40 = New System.Windows.Forms.Label()
        Me._PainelDia_39 = New System.Windows.Forms.Panel()
        Me._lblDia_39 = New System.Windows.Forms.Label()
        Me._lblValor_39 = New System.Windows.Forms.Label()
        Me._PainelDia_38 = New System.Windows.Forms.Panel()
        Me._lblDia_38 = New System.Windows.Forms.Label()
        Me._lblValor_38 = New System.Windows.Forms.Label()
        Me._PainelDia_37 = New System.Windows.Forms.Panel()
        Me._lblDia_37 = New System.Windows.Forms.Label()
        Me._lblValor_37 = New System.Windows.Forms.Label()
        Me._PainelDia_36 = New System.Windows.Forms.Panel()
        Me._lblValor_36 = New System.Windows.Forms.Label()
        Me._lblDia_36 = New System.Windows.Forms.Label()
        Me._PainelDia_35 = New System.Windows.Forms.Panel()
        Me._lblDia_35 = New System.Windows.Forms.Label()
        Me._lblValor_35 = New System.Windows.Forms.Label()
        Me._PainelDia_34 = New System.Windows.Forms.Panel()
        Me._lblValor_34 = New System.Windows.Forms.Label()
        Me._lblDia_34 = New System.Windows.Forms.Label()
        Me._PainelDia_33 = New System.Windows.Forms.Panel()
        Me._lblValor_33 = New System.Windows.Forms.Label()
        Me._lblDia_33 = New System.Windows.Forms.Label()
        Me._PainelDia_32 = New System.Windows.Forms.Panel()
        Me._lblDia_32 = New System.Windows.Forms.Label()
        Me._lblValor_32 = New System.Windows.Forms.Label()
        Me._PainelDia_31 = New System.Windows.Forms.Panel()
        Me._lblDia_31 = New System.Windows.Forms.Label()
        Me._lblValor_31 = New System.Windows.Forms.Label()
        Me._PainelDia_30 = New System.Windows.Forms.Panel()
        Me._lblDia_30 = New System.Windows.Forms.Label()
        Me._lblValor_30 = New System.Windows.Forms.Label()
        Me._PainelDia_29 = New System.Windows.Forms.Panel()
        Me._lblValor_29 = New System.Windows.Forms.Label()
        Me._lblDia_29 = New System.Windows.Forms.Label()
        Me._PainelDia_28 = New System.Windows.Forms.Panel()
        Me._lblDia_28 = New System.Windows.Forms.Label()
        Me._lblValor_28 = New System.Windows.Forms.Label()
        Me._PainelDia_27 = New System.Windows.Forms.Panel()
        Me._lblValor_27 = New System.Windows.Forms.Label()
        Me._lblDia_27 = New System.Windows.Forms.Label()
        Me._PainelDia_26 = New System.Windows.Forms.Panel()
        Me._lblValor_26 = New System.Windows.Forms.Label()
        Me._lblDia_26 = New System.Windows.Forms.Label()
        Me._PainelDia_25 = New System.Windows.Forms.Panel()
        Me._lblDia_25 = New System.Windows.Forms.Label()
        Me._lblValor_25 = New System.Windows.Forms.Label()
        Me._PainelDia_24 = New System.Windows.Forms.Panel()
        Me._lblDia_24 = New System.Windows.Forms.Label()
        Me._lblValor_24 = New System.Windows.Forms.Label()
        Me._PainelDia_23 = New System.Windows.Forms.Panel()
        Me._lblDia_23 = New System.Windows.Forms.Label()
        Me._lblValor_23 = New System.Windows.Forms.Label()
        Me._PainelDia_22 = New System.Windows.Forms.Panel()
        Me._lblValor_22 = New System.Windows.Forms.Label()
        Me._lblDia_22 = New System.Windows.Forms.Label()
        Me._PainelDia_21 = New System.Windows.Forms.Panel()
        Me._lblDia_21 = New System.Windows.Forms.Label()
        Me._lblValor_21 = New System.Windows.Forms.Label()
        Me._PainelDia_20 = New System.Windows.Forms.Panel()
        Me._lblValor_20 = New System.Windows.Forms.Label()
        Me._lblDia_20 = New System.Windows.Forms.Label()
        Me._PainelDia_19 = New System.Windows.Forms.Panel()
        Me._lblValor_19 = New System.Windows.Forms.Label()
        Me._lblDia_19 = New System.Windows.Forms.Label()
        Me._PainelDia_18 = New System.Windows.Forms.Panel()
        Me._lblDia_18 = New System.Windows.Forms.Label()
        Me._lblValor_18 = New System.Windows.Forms.Label()
        Me._PainelDia_17 = New System.Windows.Forms.Panel()
        Me._lblDia_17 = New System.Windows.Forms.Label()
        Me._lblValor_17 = New System.Windows.Forms.Label()
        Me._PainelDia_16 = New System.Windows.Forms.Panel()
        Me._lblDia_16 = New System.Windows.Forms.Label()
        Me._lblValor_16 = New System.Windows.Forms.Label()
        Me._PainelDia_15 = New System.Windows.Forms.Panel()
        Me._lblValor_15 = New System.Windows.Forms.Label()
        Me._lblDia_15 = New System.Windows.Forms.Label()
        Me._PainelDia_14 = New System.Windows.Forms.Panel()
        Me._lblDia_14 = New System.Windows.Forms.Label()
        Me._lblValor_14 = New System.Windows.Forms.Label()
        Me._PainelDia_13 = New System.Windows.Forms.Panel()
        Me._lblValor_13 = New System.Windows.Forms.Label()
        Me._lblDia_13 = New System.Windows.Forms.Label()
        Me._PainelDia_12 = New System.Windows.Forms.Panel()
        Me._lblValor_12 = New System.Windows.Forms.Label()
        Me._lblDia_12 = New System.Windows.Forms.Label()
        Me._PainelDia_11 = New System.Windows.Forms.Panel()
        Me._lblDia_11 = New System.Windows.Forms.Label()
        Me._lblValor_11 = New System.Windows.Forms.Label()
        Me._PainelDia_10 = New System.Windows.Forms.Panel()
        Me._lblDia_10 = New System.Windows.Forms.Label()
        Me._lblValor_10 = New System.Windows.Forms.Label()
        Me._PainelDia_9 = New System.Windows.Forms.Panel()
        Me._lblDia_9 = New System.Windows.Forms.Label()
        Me._lblValor_9 = New System.Windows.Forms.Label()
        Me._PainelDia_8 = New System.Windows.Forms.Panel()
        Me._lblValor_8 = New System.Windows.Forms.Label()
        Me._lblDia_8 = New System.Windows.Forms.Label()
        Me._PainelDia_7 = New System.Windows.Forms.Panel()
        Me._lblValor_7 = New System.Windows.Forms.Label()
        Me._lblDia_7 = New System.Windows.Forms.Label()
        Me._PainelDia_6 = New System.Windows.Forms.Panel()
        Me._lblDia_6 = New System.Windows.Forms.Label()
        Me._lblValor_6 = New System.Windows.Forms.Label()
        Me._PainelDia_5 = New System.Windows.Forms.Panel()
        Me._lblDia_5 = New System.Windows.Forms.Label()
        Me._lblValor_5 = New System.Windows.Forms.Label()
        Me._PainelDia_4 = New System.Windows.Forms.Panel()
        Me._lblValor_4 = New System.Windows.Forms.Label()
        Me._lblDia_4 = New System.Windows.Forms.Label()
        Me._PainelDia_3 = New System.Windows.Forms.Panel()
        Me._lblValor_3 = New System.Windows.Forms.Label()
        Me._lblDia_3 = New System.Windows.Forms.Label()
        Me._PainelDia_2 = New System.Windows.Forms.Panel()
        Me._lblValor_2 = New System.Windows.Forms.Label()
        Me._lblDia_2 = New System.Windows.Forms.Label()
        Me._PainelDia_1 = New System.Windows.Forms.Panel()
        Me._lblDia_1 = New System.Windows.Forms.Label()
        Me._lblValor_1 = New System.Windows.Forms.Label()
        Me.lblDia = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblValor = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtValor = New System.Windows.Forms.TextBox()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.PBMes = New Arcadia.PowerTouch.PowerButton()
        Me.PbAno = New Arcadia.PowerTouch.PowerButton()
        Me.PowerButtonProximo = New Arcadia.PowerTouch.PowerButton()
        Me.PowerButtonMenuItem5 = New Arcadia.PowerTouch.PowerButtonMenuItem()
        Me.PowerButtonAnterior = New Arcadia.PowerTouch.PowerButton()
        Me.PowerButtonMenuItem4 = New Arcadia.PowerTouch.PowerButtonMenuItem()
        Me.txtPanelSelecionado = New System.Windows.Forms.TextBox()
        Me.txtMes = New System.Windows.Forms.TextBox()
        Me.txtAno = New System.Windows.Forms.TextBox()
        Me.PBTotal = New Arcadia.PowerTouch.PowerButton()
        Me.txtCorFundoOriginal = New System.Windows.Forms.TextBox()
        Me.lblDomingo = New System.Windows.Forms.Label()
        Me.lblSegunda = New System.Windows.Forms.Label()
        Me.lblTerca = New System.Windows.Forms.Label()
        Me.lblQuarta = New System.Windows.Forms.Label()
        Me.lblQuinta = New System.Windows.Forms.Label()
        Me.lblSexta = New System.Windows.Forms.Label()
        Me.lblSabado = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PainelDia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._PainelDia_42.SuspendLayout()
        Me._PainelDia_41.SuspendLayout()
        Me._PainelDia_40.SuspendLayout()
        Me._PainelDia_39.SuspendLayout()
        Me._PainelDia_38.SuspendLayout()
        Me._PainelDia_37.SuspendLayout()
        Me._PainelDia_36.SuspendLayout()
        Me._PainelDia_35.SuspendLayout()
        Me._PainelDia_34.SuspendLayout()
        Me._PainelDia_33.SuspendLayout()
        Me._PainelDia_32.SuspendLayout()
        Me._PainelDia_31.SuspendLayout()
        Me._PainelDia_30.SuspendLayout()
        Me._PainelDia_29.SuspendLayout()
        Me._PainelDia_28.SuspendLayout()
        Me._PainelDia_27.SuspendLayout()
        Me._PainelDia_26.SuspendLayout()
        Me._PainelDia_25.SuspendLayout()
        Me._PainelDia_24.SuspendLayout()
        Me._PainelDia_23.SuspendLayout()
        Me._PainelDia_22.SuspendLayout()
        Me._PainelDia_21.SuspendLayout()
        Me._PainelDia_20.SuspendLayout()
        Me._PainelDia_19.SuspendLayout()
        Me._PainelDia_18.SuspendLayout()
        Me._PainelDia_17.SuspendLayout()
        Me._PainelDia_16.SuspendLayout()
        Me._PainelDia_15.SuspendLayout()
        Me._PainelDia_14.SuspendLayout()
        Me._PainelDia_13.SuspendLayout()
        Me._PainelDia_12.SuspendLayout()
        Me._PainelDia_11.SuspendLayout()
        Me._PainelDia_10.SuspendLayout()
        Me._PainelDia_9.SuspendLayout()
        Me._PainelDia_8.SuspendLayout()
        Me._PainelDia_7.SuspendLayout()
        Me._PainelDia_6.SuspendLayout()
        Me._PainelDia_5.SuspendLayout()
        Me._PainelDia_4.SuspendLayout()
        Me._PainelDia_3.SuspendLayout()
        Me._PainelDia_2.SuspendLayout()
        Me._PainelDia_1.SuspendLayout()
        CType(Me.lblDia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblValor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_PainelDia_42
        '
        Me._PainelDia_42.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_42.Controls.Add(Me._lblDia_42)
        Me._PainelDia_42.Controls.Add(Me._lblValor_42)
        Me._PainelDia_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_42, CType(42, Short))
        Me._PainelDia_42.Location = New System.Drawing.Point(371, 312)
        Me._PainelDia_42.Name = "_PainelDia_42"
        Me._PainelDia_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_42.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_42.TabIndex = 124
        Me._PainelDia_42.TabStop = True
        '
        '_lblDia_42
        '
        Me._lblDia_42.AutoSize = True
        Me._lblDia_42.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_42, CType(42, Short))
        Me._lblDia_42.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_42.Name = "_lblDia_42"
        Me._lblDia_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_42.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_42.TabIndex = 126
        Me._lblDia_42.Text = "1"
        '
        '_lblValor_42
        '
        Me._lblValor_42.AutoSize = True
        Me._lblValor_42.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_42, CType(42, Short))
        Me._lblValor_42.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_42.Name = "_lblValor_42"
        Me._lblValor_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_42.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_42.TabIndex = 125
        Me._lblValor_42.Text = "999.999,00"
        Me._lblValor_42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_41
        '
        Me._PainelDia_41.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_41.Controls.Add(Me._lblValor_41)
        Me._PainelDia_41.Controls.Add(Me._lblDia_41)
        Me._PainelDia_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_41, CType(41, Short))
        Me._PainelDia_41.Location = New System.Drawing.Point(311, 312)
        Me._PainelDia_41.Name = "_PainelDia_41"
        Me._PainelDia_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_41.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_41.TabIndex = 121
        Me._PainelDia_41.TabStop = True
        '
        '_lblValor_41
        '
        Me._lblValor_41.AutoSize = True
        Me._lblValor_41.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_41, CType(41, Short))
        Me._lblValor_41.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_41.Name = "_lblValor_41"
        Me._lblValor_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_41.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_41.TabIndex = 123
        Me._lblValor_41.Text = "999.999,00"
        Me._lblValor_41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_41
        '
        Me._lblDia_41.AutoSize = True
        Me._lblDia_41.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_41, CType(41, Short))
        Me._lblDia_41.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_41.Name = "_lblDia_41"
        Me._lblDia_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_41.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_41.TabIndex = 122
        Me._lblDia_41.Text = "1"
        '
        '_PainelDia_40
        '
        Me._PainelDia_40.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_40.Controls.Add(Me._lblValor_40)
        Me._PainelDia_40.Controls.Add(Me._lblDia_40)
        Me._PainelDia_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_40, CType(40, Short))
        Me._PainelDia_40.Location = New System.Drawing.Point(251, 312)
        Me._PainelDia_40.Name = "_PainelDia_40"
        Me._PainelDia_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_40.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_40.TabIndex = 118
        Me._PainelDia_40.TabStop = True
        '
        '_lblValor_40
        '
        Me._lblValor_40.AutoSize = True
        Me._lblValor_40.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_40, CType(40, Short))
        Me._lblValor_40.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_40.Name = "_lblValor_40"
        Me._lblValor_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_40.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_40.TabIndex = 120
        Me._lblValor_40.Text = "999.999,00"
        Me._lblValor_40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_40
        '
        Me._lblDia_40.AutoSize = True
        Me._lblDia_40.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_40, CType(40, Short))
        Me._lblDia_40.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_40.Name = "_lblDia_40"
        Me._lblDia_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_40.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_40.TabIndex = 119
        Me._lblDia_40.Text = "1"
        '
        '_PainelDia_39
        '
        Me._PainelDia_39.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_39.Controls.Add(Me._lblDia_39)
        Me._PainelDia_39.Controls.Add(Me._lblValor_39)
        Me._PainelDia_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_39, CType(39, Short))
        Me._PainelDia_39.Location = New System.Drawing.Point(191, 312)
        Me._PainelDia_39.Name = "_PainelDia_39"
        Me._PainelDia_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_39.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_39.TabIndex = 115
        Me._PainelDia_39.TabStop = True
        '
        '_lblDia_39
        '
        Me._lblDia_39.AutoSize = True
        Me._lblDia_39.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_39, CType(39, Short))
        Me._lblDia_39.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_39.Name = "_lblDia_39"
        Me._lblDia_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_39.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_39.TabIndex = 117
        Me._lblDia_39.Text = "1"
        '
        '_lblValor_39
        '
        Me._lblValor_39.AutoSize = True
        Me._lblValor_39.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_39, CType(39, Short))
        Me._lblValor_39.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_39.Name = "_lblValor_39"
        Me._lblValor_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_39.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_39.TabIndex = 116
        Me._lblValor_39.Text = "999.999,00"
        Me._lblValor_39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_38
        '
        Me._PainelDia_38.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_38.Controls.Add(Me._lblDia_38)
        Me._PainelDia_38.Controls.Add(Me._lblValor_38)
        Me._PainelDia_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_38, CType(38, Short))
        Me._PainelDia_38.Location = New System.Drawing.Point(131, 312)
        Me._PainelDia_38.Name = "_PainelDia_38"
        Me._PainelDia_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_38.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_38.TabIndex = 112
        Me._PainelDia_38.TabStop = True
        '
        '_lblDia_38
        '
        Me._lblDia_38.AutoSize = True
        Me._lblDia_38.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_38, CType(38, Short))
        Me._lblDia_38.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_38.Name = "_lblDia_38"
        Me._lblDia_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_38.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_38.TabIndex = 114
        Me._lblDia_38.Text = "1"
        '
        '_lblValor_38
        '
        Me._lblValor_38.AutoSize = True
        Me._lblValor_38.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_38, CType(38, Short))
        Me._lblValor_38.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_38.Name = "_lblValor_38"
        Me._lblValor_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_38.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_38.TabIndex = 113
        Me._lblValor_38.Text = "999.999,00"
        Me._lblValor_38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_37
        '
        Me._PainelDia_37.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_37.Controls.Add(Me._lblDia_37)
        Me._PainelDia_37.Controls.Add(Me._lblValor_37)
        Me._PainelDia_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_37, CType(37, Short))
        Me._PainelDia_37.Location = New System.Drawing.Point(71, 312)
        Me._PainelDia_37.Name = "_PainelDia_37"
        Me._PainelDia_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_37.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_37.TabIndex = 109
        Me._PainelDia_37.TabStop = True
        '
        '_lblDia_37
        '
        Me._lblDia_37.AutoSize = True
        Me._lblDia_37.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_37, CType(37, Short))
        Me._lblDia_37.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_37.Name = "_lblDia_37"
        Me._lblDia_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_37.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_37.TabIndex = 111
        Me._lblDia_37.Text = "1"
        '
        '_lblValor_37
        '
        Me._lblValor_37.AutoSize = True
        Me._lblValor_37.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_37, CType(37, Short))
        Me._lblValor_37.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_37.Name = "_lblValor_37"
        Me._lblValor_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_37.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_37.TabIndex = 110
        Me._lblValor_37.Text = "999.999,00"
        Me._lblValor_37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_36
        '
        Me._PainelDia_36.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_36.Controls.Add(Me._lblValor_36)
        Me._PainelDia_36.Controls.Add(Me._lblDia_36)
        Me._PainelDia_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_36, CType(36, Short))
        Me._PainelDia_36.Location = New System.Drawing.Point(11, 312)
        Me._PainelDia_36.Name = "_PainelDia_36"
        Me._PainelDia_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_36.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_36.TabIndex = 106
        Me._PainelDia_36.TabStop = True
        '
        '_lblValor_36
        '
        Me._lblValor_36.AutoSize = True
        Me._lblValor_36.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_36, CType(36, Short))
        Me._lblValor_36.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_36.Name = "_lblValor_36"
        Me._lblValor_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_36.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_36.TabIndex = 108
        Me._lblValor_36.Text = "999.999,00"
        Me._lblValor_36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_36
        '
        Me._lblDia_36.AutoSize = True
        Me._lblDia_36.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_36, CType(36, Short))
        Me._lblDia_36.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_36.Name = "_lblDia_36"
        Me._lblDia_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_36.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_36.TabIndex = 107
        Me._lblDia_36.Text = "1"
        '
        '_PainelDia_35
        '
        Me._PainelDia_35.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_35.Controls.Add(Me._lblDia_35)
        Me._PainelDia_35.Controls.Add(Me._lblValor_35)
        Me._PainelDia_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_35, CType(35, Short))
        Me._PainelDia_35.Location = New System.Drawing.Point(371, 264)
        Me._PainelDia_35.Name = "_PainelDia_35"
        Me._PainelDia_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_35.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_35.TabIndex = 103
        Me._PainelDia_35.TabStop = True
        '
        '_lblDia_35
        '
        Me._lblDia_35.AutoSize = True
        Me._lblDia_35.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_35, CType(35, Short))
        Me._lblDia_35.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_35.Name = "_lblDia_35"
        Me._lblDia_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_35.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_35.TabIndex = 105
        Me._lblDia_35.Text = "1"
        '
        '_lblValor_35
        '
        Me._lblValor_35.AutoSize = True
        Me._lblValor_35.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_35, CType(35, Short))
        Me._lblValor_35.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_35.Name = "_lblValor_35"
        Me._lblValor_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_35.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_35.TabIndex = 104
        Me._lblValor_35.Text = "999.999,00"
        Me._lblValor_35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_34
        '
        Me._PainelDia_34.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_34.Controls.Add(Me._lblValor_34)
        Me._PainelDia_34.Controls.Add(Me._lblDia_34)
        Me._PainelDia_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_34, CType(34, Short))
        Me._PainelDia_34.Location = New System.Drawing.Point(311, 264)
        Me._PainelDia_34.Name = "_PainelDia_34"
        Me._PainelDia_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_34.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_34.TabIndex = 100
        Me._PainelDia_34.TabStop = True
        '
        '_lblValor_34
        '
        Me._lblValor_34.AutoSize = True
        Me._lblValor_34.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_34, CType(34, Short))
        Me._lblValor_34.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_34.Name = "_lblValor_34"
        Me._lblValor_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_34.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_34.TabIndex = 102
        Me._lblValor_34.Text = "999.999,00"
        Me._lblValor_34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_34
        '
        Me._lblDia_34.AutoSize = True
        Me._lblDia_34.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_34, CType(34, Short))
        Me._lblDia_34.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_34.Name = "_lblDia_34"
        Me._lblDia_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_34.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_34.TabIndex = 101
        Me._lblDia_34.Text = "1"
        '
        '_PainelDia_33
        '
        Me._PainelDia_33.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_33.Controls.Add(Me._lblValor_33)
        Me._PainelDia_33.Controls.Add(Me._lblDia_33)
        Me._PainelDia_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_33, CType(33, Short))
        Me._PainelDia_33.Location = New System.Drawing.Point(251, 264)
        Me._PainelDia_33.Name = "_PainelDia_33"
        Me._PainelDia_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_33.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_33.TabIndex = 97
        Me._PainelDia_33.TabStop = True
        '
        '_lblValor_33
        '
        Me._lblValor_33.AutoSize = True
        Me._lblValor_33.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_33, CType(33, Short))
        Me._lblValor_33.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_33.Name = "_lblValor_33"
        Me._lblValor_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_33.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_33.TabIndex = 99
        Me._lblValor_33.Text = "999.999,00"
        Me._lblValor_33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_33
        '
        Me._lblDia_33.AutoSize = True
        Me._lblDia_33.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_33, CType(33, Short))
        Me._lblDia_33.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_33.Name = "_lblDia_33"
        Me._lblDia_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_33.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_33.TabIndex = 98
        Me._lblDia_33.Text = "1"
        '
        '_PainelDia_32
        '
        Me._PainelDia_32.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_32.Controls.Add(Me._lblDia_32)
        Me._PainelDia_32.Controls.Add(Me._lblValor_32)
        Me._PainelDia_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_32, CType(32, Short))
        Me._PainelDia_32.Location = New System.Drawing.Point(191, 264)
        Me._PainelDia_32.Name = "_PainelDia_32"
        Me._PainelDia_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_32.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_32.TabIndex = 94
        Me._PainelDia_32.TabStop = True
        '
        '_lblDia_32
        '
        Me._lblDia_32.AutoSize = True
        Me._lblDia_32.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_32, CType(32, Short))
        Me._lblDia_32.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_32.Name = "_lblDia_32"
        Me._lblDia_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_32.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_32.TabIndex = 96
        Me._lblDia_32.Text = "1"
        '
        '_lblValor_32
        '
        Me._lblValor_32.AutoSize = True
        Me._lblValor_32.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_32, CType(32, Short))
        Me._lblValor_32.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_32.Name = "_lblValor_32"
        Me._lblValor_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_32.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_32.TabIndex = 95
        Me._lblValor_32.Text = "999.999,00"
        Me._lblValor_32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_31
        '
        Me._PainelDia_31.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_31.Controls.Add(Me._lblDia_31)
        Me._PainelDia_31.Controls.Add(Me._lblValor_31)
        Me._PainelDia_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_31, CType(31, Short))
        Me._PainelDia_31.Location = New System.Drawing.Point(131, 264)
        Me._PainelDia_31.Name = "_PainelDia_31"
        Me._PainelDia_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_31.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_31.TabIndex = 91
        Me._PainelDia_31.TabStop = True
        '
        '_lblDia_31
        '
        Me._lblDia_31.AutoSize = True
        Me._lblDia_31.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_31, CType(31, Short))
        Me._lblDia_31.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_31.Name = "_lblDia_31"
        Me._lblDia_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_31.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_31.TabIndex = 93
        Me._lblDia_31.Text = "1"
        '
        '_lblValor_31
        '
        Me._lblValor_31.AutoSize = True
        Me._lblValor_31.BackColor = System.Drawing.Color.Transparent
        InitializeComponentDias16a31()
        InitializeComponentDias1a16()
        InitializeComponentBotoes()
    End Sub

End Class
