Option Strict Off
Option Explicit On

Imports ClassesSelleRioNet.Utilitarios

Partial Public Class ControleCalendario
    Inherits System.Windows.Forms.UserControl
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentDias16a31()
        '
        '_lblValor_31
        '
        Me._lblValor_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_31, CType(31, Short))
        Me._lblValor_31.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_31.Name = "_lblValor_31"
        Me._lblValor_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_31.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_31.TabIndex = 92
        Me._lblValor_31.Text = "999.999,00"
        Me._lblValor_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_30
        '
        Me._PainelDia_30.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_30.Controls.Add(Me._lblDia_30)
        Me._PainelDia_30.Controls.Add(Me._lblValor_30)
        Me._PainelDia_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_30, CType(30, Short))
        Me._PainelDia_30.Location = New System.Drawing.Point(71, 264)
        Me._PainelDia_30.Name = "_PainelDia_30"
        Me._PainelDia_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_30.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_30.TabIndex = 88
        Me._PainelDia_30.TabStop = True
        '
        '_lblDia_30
        '
        Me._lblDia_30.AutoSize = True
        Me._lblDia_30.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_30, CType(30, Short))
        Me._lblDia_30.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_30.Name = "_lblDia_30"
        Me._lblDia_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_30.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_30.TabIndex = 90
        Me._lblDia_30.Text = "1"
        '
        '_lblValor_30
        '
        Me._lblValor_30.AutoSize = True
        Me._lblValor_30.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_30, CType(30, Short))
        Me._lblValor_30.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_30.Name = "_lblValor_30"
        Me._lblValor_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_30.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_30.TabIndex = 89
        Me._lblValor_30.Text = "999.999,00"
        Me._lblValor_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_29
        '
        Me._PainelDia_29.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_29.Controls.Add(Me._lblValor_29)
        Me._PainelDia_29.Controls.Add(Me._lblDia_29)
        Me._PainelDia_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_29, CType(29, Short))
        Me._PainelDia_29.Location = New System.Drawing.Point(11, 264)
        Me._PainelDia_29.Name = "_PainelDia_29"
        Me._PainelDia_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_29.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_29.TabIndex = 85
        Me._PainelDia_29.TabStop = True
        '
        '_lblValor_29
        '
        Me._lblValor_29.AutoSize = True
        Me._lblValor_29.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_29, CType(29, Short))
        Me._lblValor_29.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_29.Name = "_lblValor_29"
        Me._lblValor_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_29.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_29.TabIndex = 87
        Me._lblValor_29.Text = "999.999,00"
        Me._lblValor_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_29
        '
        Me._lblDia_29.AutoSize = True
        Me._lblDia_29.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_29, CType(29, Short))
        Me._lblDia_29.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_29.Name = "_lblDia_29"
        Me._lblDia_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_29.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_29.TabIndex = 86
        Me._lblDia_29.Text = "1"
        '
        '_PainelDia_28
        '
        Me._PainelDia_28.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_28.Controls.Add(Me._lblDia_28)
        Me._PainelDia_28.Controls.Add(Me._lblValor_28)
        Me._PainelDia_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_28, CType(28, Short))
        Me._PainelDia_28.Location = New System.Drawing.Point(371, 216)
        Me._PainelDia_28.Name = "_PainelDia_28"
        Me._PainelDia_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_28.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_28.TabIndex = 82
        Me._PainelDia_28.TabStop = True
        '
        '_lblDia_28
        '
        Me._lblDia_28.AutoSize = True
        Me._lblDia_28.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_28, CType(28, Short))
        Me._lblDia_28.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_28.Name = "_lblDia_28"
        Me._lblDia_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_28.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_28.TabIndex = 84
        Me._lblDia_28.Text = "1"
        '
        '_lblValor_28
        '
        Me._lblValor_28.AutoSize = True
        Me._lblValor_28.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_28, CType(28, Short))
        Me._lblValor_28.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_28.Name = "_lblValor_28"
        Me._lblValor_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_28.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_28.TabIndex = 83
        Me._lblValor_28.Text = "999.999,00"
        Me._lblValor_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_27
        '
        Me._PainelDia_27.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_27.Controls.Add(Me._lblValor_27)
        Me._PainelDia_27.Controls.Add(Me._lblDia_27)
        Me._PainelDia_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_27, CType(27, Short))
        Me._PainelDia_27.Location = New System.Drawing.Point(311, 216)
        Me._PainelDia_27.Name = "_PainelDia_27"
        Me._PainelDia_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_27.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_27.TabIndex = 79
        Me._PainelDia_27.TabStop = True
        '
        '_lblValor_27
        '
        Me._lblValor_27.AutoSize = True
        Me._lblValor_27.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_27, CType(27, Short))
        Me._lblValor_27.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_27.Name = "_lblValor_27"
        Me._lblValor_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_27.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_27.TabIndex = 81
        Me._lblValor_27.Text = "999.999,00"
        Me._lblValor_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_27
        '
        Me._lblDia_27.AutoSize = True
        Me._lblDia_27.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_27, CType(27, Short))
        Me._lblDia_27.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_27.Name = "_lblDia_27"
        Me._lblDia_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_27.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_27.TabIndex = 80
        Me._lblDia_27.Text = "1"
        '
        '_PainelDia_26
        '
        Me._PainelDia_26.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_26.Controls.Add(Me._lblValor_26)
        Me._PainelDia_26.Controls.Add(Me._lblDia_26)
        Me._PainelDia_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_26, CType(26, Short))
        Me._PainelDia_26.Location = New System.Drawing.Point(251, 216)
        Me._PainelDia_26.Name = "_PainelDia_26"
        Me._PainelDia_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_26.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_26.TabIndex = 76
        Me._PainelDia_26.TabStop = True
        '
        '_lblValor_26
        '
        Me._lblValor_26.AutoSize = True
        Me._lblValor_26.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_26, CType(26, Short))
        Me._lblValor_26.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_26.Name = "_lblValor_26"
        Me._lblValor_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_26.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_26.TabIndex = 78
        Me._lblValor_26.Text = "999.999,00"
        Me._lblValor_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_26
        '
        Me._lblDia_26.AutoSize = True
        Me._lblDia_26.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_26, CType(26, Short))
        Me._lblDia_26.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_26.Name = "_lblDia_26"
        Me._lblDia_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_26.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_26.TabIndex = 77
        Me._lblDia_26.Text = "1"
        '
        '_PainelDia_25
        '
        Me._PainelDia_25.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_25.Controls.Add(Me._lblDia_25)
        Me._PainelDia_25.Controls.Add(Me._lblValor_25)
        Me._PainelDia_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_25, CType(25, Short))
        Me._PainelDia_25.Location = New System.Drawing.Point(191, 216)
        Me._PainelDia_25.Name = "_PainelDia_25"
        Me._PainelDia_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_25.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_25.TabIndex = 73
        Me._PainelDia_25.TabStop = True
        '
        '_lblDia_25
        '
        Me._lblDia_25.AutoSize = True
        Me._lblDia_25.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_25, CType(25, Short))
        Me._lblDia_25.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_25.Name = "_lblDia_25"
        Me._lblDia_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_25.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_25.TabIndex = 75
        Me._lblDia_25.Text = "1"
        '
        '_lblValor_25
        '
        Me._lblValor_25.AutoSize = True
        Me._lblValor_25.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_25, CType(25, Short))
        Me._lblValor_25.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_25.Name = "_lblValor_25"
        Me._lblValor_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_25.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_25.TabIndex = 74
        Me._lblValor_25.Text = "999.999,00"
        Me._lblValor_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_24
        '
        Me._PainelDia_24.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_24.Controls.Add(Me._lblDia_24)
        Me._PainelDia_24.Controls.Add(Me._lblValor_24)
        Me._PainelDia_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_24, CType(24, Short))
        Me._PainelDia_24.Location = New System.Drawing.Point(131, 216)
        Me._PainelDia_24.Name = "_PainelDia_24"
        Me._PainelDia_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_24.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_24.TabIndex = 70
        Me._PainelDia_24.TabStop = True
        '
        '_lblDia_24
        '
        Me._lblDia_24.AutoSize = True
        Me._lblDia_24.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_24, CType(24, Short))
        Me._lblDia_24.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_24.Name = "_lblDia_24"
        Me._lblDia_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_24.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_24.TabIndex = 72
        Me._lblDia_24.Text = "1"
        '
        '_lblValor_24
        '
        Me._lblValor_24.AutoSize = True
        Me._lblValor_24.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_24, CType(24, Short))
        Me._lblValor_24.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_24.Name = "_lblValor_24"
        Me._lblValor_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_24.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_24.TabIndex = 71
        Me._lblValor_24.Text = "999.999,00"
        Me._lblValor_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_23
        '
        Me._PainelDia_23.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_23.Controls.Add(Me._lblDia_23)
        Me._PainelDia_23.Controls.Add(Me._lblValor_23)
        Me._PainelDia_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_23, CType(23, Short))
        Me._PainelDia_23.Location = New System.Drawing.Point(71, 216)
        Me._PainelDia_23.Name = "_PainelDia_23"
        Me._PainelDia_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_23.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_23.TabIndex = 67
        Me._PainelDia_23.TabStop = True
        '
        '_lblDia_23
        '
        Me._lblDia_23.AutoSize = True
        Me._lblDia_23.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_23, CType(23, Short))
        Me._lblDia_23.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_23.Name = "_lblDia_23"
        Me._lblDia_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_23.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_23.TabIndex = 69
        Me._lblDia_23.Text = "1"
        '
        '_lblValor_23
        '
        Me._lblValor_23.AutoSize = True
        Me._lblValor_23.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_23, CType(23, Short))
        Me._lblValor_23.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_23.Name = "_lblValor_23"
        Me._lblValor_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_23.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_23.TabIndex = 68
        Me._lblValor_23.Text = "999.999,00"
        Me._lblValor_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_22
        '
        Me._PainelDia_22.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_22.Controls.Add(Me._lblValor_22)
        Me._PainelDia_22.Controls.Add(Me._lblDia_22)
        Me._PainelDia_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_22, CType(22, Short))
        Me._PainelDia_22.Location = New System.Drawing.Point(11, 216)
        Me._PainelDia_22.Name = "_PainelDia_22"
        Me._PainelDia_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_22.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_22.TabIndex = 64
        Me._PainelDia_22.TabStop = True
        '
        '_lblValor_22
        '
        Me._lblValor_22.AutoSize = True
        Me._lblValor_22.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_22, CType(22, Short))
        Me._lblValor_22.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_22.Name = "_lblValor_22"
        Me._lblValor_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_22.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_22.TabIndex = 66
        Me._lblValor_22.Text = "999.999,00"
        Me._lblValor_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_22
        '
        Me._lblDia_22.AutoSize = True
        Me._lblDia_22.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_22, CType(22, Short))
        Me._lblDia_22.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_22.Name = "_lblDia_22"
        Me._lblDia_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_22.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_22.TabIndex = 65
        Me._lblDia_22.Text = "1"
        '
        '_PainelDia_21
        '
        Me._PainelDia_21.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_21.Controls.Add(Me._lblDia_21)
        Me._PainelDia_21.Controls.Add(Me._lblValor_21)
        Me._PainelDia_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_21, CType(21, Short))
        Me._PainelDia_21.Location = New System.Drawing.Point(371, 168)
        Me._PainelDia_21.Name = "_PainelDia_21"
        Me._PainelDia_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_21.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_21.TabIndex = 61
        Me._PainelDia_21.TabStop = True
        '
        '_lblDia_21
        '
        Me._lblDia_21.AutoSize = True
        Me._lblDia_21.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_21, CType(21, Short))
        Me._lblDia_21.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_21.Name = "_lblDia_21"
        Me._lblDia_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_21.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_21.TabIndex = 63
        Me._lblDia_21.Text = "1"
        '
        '_lblValor_21
        '
        Me._lblValor_21.AutoSize = True
        Me._lblValor_21.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_21, CType(21, Short))
        Me._lblValor_21.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_21.Name = "_lblValor_21"
        Me._lblValor_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_21.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_21.TabIndex = 62
        Me._lblValor_21.Text = "999.999,00"
        Me._lblValor_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_20
        '
        Me._PainelDia_20.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_20.Controls.Add(Me._lblValor_20)
        Me._PainelDia_20.Controls.Add(Me._lblDia_20)
        Me._PainelDia_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_20, CType(20, Short))
        Me._PainelDia_20.Location = New System.Drawing.Point(311, 168)
        Me._PainelDia_20.Name = "_PainelDia_20"
        Me._PainelDia_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_20.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_20.TabIndex = 58
        Me._PainelDia_20.TabStop = True
        '
        '_lblValor_20
        '
        Me._lblValor_20.AutoSize = True
        Me._lblValor_20.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_20, CType(20, Short))
        Me._lblValor_20.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_20.Name = "_lblValor_20"
        Me._lblValor_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_20.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_20.TabIndex = 60
        Me._lblValor_20.Text = "999.999,00"
        Me._lblValor_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_20
        '
        Me._lblDia_20.AutoSize = True
        Me._lblDia_20.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_20, CType(20, Short))
        Me._lblDia_20.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_20.Name = "_lblDia_20"
        Me._lblDia_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_20.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_20.TabIndex = 59
        Me._lblDia_20.Text = "1"
        '
        '_PainelDia_19
        '
        Me._PainelDia_19.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_19.Controls.Add(Me._lblValor_19)
        Me._PainelDia_19.Controls.Add(Me._lblDia_19)
        Me._PainelDia_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_19, CType(19, Short))
        Me._PainelDia_19.Location = New System.Drawing.Point(251, 168)
        Me._PainelDia_19.Name = "_PainelDia_19"
        Me._PainelDia_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_19.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_19.TabIndex = 55
        Me._PainelDia_19.TabStop = True
        '
        '_lblValor_19
        '
        Me._lblValor_19.AutoSize = True
        Me._lblValor_19.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_19, CType(19, Short))
        Me._lblValor_19.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_19.Name = "_lblValor_19"
        Me._lblValor_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_19.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_19.TabIndex = 57
        Me._lblValor_19.Text = "999.999,00"
        Me._lblValor_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_19
        '
        Me._lblDia_19.AutoSize = True
        Me._lblDia_19.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_19, CType(19, Short))
        Me._lblDia_19.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_19.Name = "_lblDia_19"
        Me._lblDia_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_19.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_19.TabIndex = 56
        Me._lblDia_19.Text = "1"
        '
        '_PainelDia_18
        '
        Me._PainelDia_18.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_18.Controls.Add(Me._lblDia_18)
        Me._PainelDia_18.Controls.Add(Me._lblValor_18)
        Me._PainelDia_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_18, CType(18, Short))
        Me._PainelDia_18.Location = New System.Drawing.Point(191, 168)
        Me._PainelDia_18.Name = "_PainelDia_18"
        Me._PainelDia_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_18.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_18.TabIndex = 52
        Me._PainelDia_18.TabStop = True
        '
        '_lblDia_18
        '
        Me._lblDia_18.AutoSize = True
        Me._lblDia_18.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_18, CType(18, Short))
        Me._lblDia_18.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_18.Name = "_lblDia_18"
        Me._lblDia_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_18.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_18.TabIndex = 54
        Me._lblDia_18.Text = "1"
        '
        '_lblValor_18
        '
        Me._lblValor_18.AutoSize = True
        Me._lblValor_18.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_18, CType(18, Short))
        Me._lblValor_18.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_18.Name = "_lblValor_18"
        Me._lblValor_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_18.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_18.TabIndex = 53
        Me._lblValor_18.Text = "999.999,00"
        Me._lblValor_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_17
        '
        Me._PainelDia_17.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_17.Controls.Add(Me._lblDia_17)
        Me._PainelDia_17.Controls.Add(Me._lblValor_17)
        Me._PainelDia_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_17, CType(17, Short))
        Me._PainelDia_17.Location = New System.Drawing.Point(131, 168)
        Me._PainelDia_17.Name = "_PainelDia_17"
        Me._PainelDia_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_17.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_17.TabIndex = 49
        Me._PainelDia_17.TabStop = True
        '
        '_lblDia_17
        '
        Me._lblDia_17.AutoSize = True
        Me._lblDia_17.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_17, CType(17, Short))
        Me._lblDia_17.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_17.Name = "_lblDia_17"
        Me._lblDia_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_17.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_17.TabIndex = 51
        Me._lblDia_17.Text = "1"
        '
        '_lblValor_17
        '
        Me._lblValor_17.AutoSize = True
        Me._lblValor_17.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_17, CType(17, Short))
        Me._lblValor_17.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_17.Name = "_lblValor_17"
        Me._lblValor_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_17.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_17.TabIndex = 50
        Me._lblValor_17.Text = "999.999,00"
        Me._lblValor_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_16
        '
        Me._PainelDia_16.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_16.Controls.Add(Me._lblDia_16)
        Me._PainelDia_16.Controls.Add(Me._lblValor_16)
        Me._PainelDia_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_16, CType(16, Short))
        Me._PainelDia_16.Location = New System.Drawing.Point(71, 168)
        Me._PainelDia_16.Name = "_PainelDia_16"
        Me._PainelDia_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_16.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_16.TabIndex = 46
        Me._PainelDia_16.TabStop = True
        '
        '_lblDia_16
        '
        Me._lblDia_16.AutoSize = True
        Me._lblDia_16.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_16, CType(16, Short))
        Me._lblDia_16.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_16.Name = "_lblDia_16"
        Me._lblDia_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_16.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_16.TabIndex = 48
        Me._lblDia_16.Text = "1"

    End Sub

#End Region

End Class
