Partial Public Class ControleCalendario
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentDias1a16()
        '
        '_lblValor_16
        '
        Me._lblValor_16.AutoSize = True
        Me._lblValor_16.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_16, CType(16, Short))
        Me._lblValor_16.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_16.Name = "_lblValor_16"
        Me._lblValor_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_16.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_16.TabIndex = 47
        Me._lblValor_16.Text = "999.999,00"
        Me._lblValor_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_15
        '
        Me._PainelDia_15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_15.Controls.Add(Me._lblValor_15)
        Me._PainelDia_15.Controls.Add(Me._lblDia_15)
        Me._PainelDia_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_15, CType(15, Short))
        Me._PainelDia_15.Location = New System.Drawing.Point(11, 168)
        Me._PainelDia_15.Name = "_PainelDia_15"
        Me._PainelDia_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_15.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_15.TabIndex = 43
        Me._PainelDia_15.TabStop = True
        '
        '_lblValor_15
        '
        Me._lblValor_15.AutoSize = True
        Me._lblValor_15.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_15, CType(15, Short))
        Me._lblValor_15.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_15.Name = "_lblValor_15"
        Me._lblValor_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_15.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_15.TabIndex = 45
        Me._lblValor_15.Text = "999.999,00"
        Me._lblValor_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_15
        '
        Me._lblDia_15.AutoSize = True
        Me._lblDia_15.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_15, CType(15, Short))
        Me._lblDia_15.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_15.Name = "_lblDia_15"
        Me._lblDia_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_15.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_15.TabIndex = 44
        Me._lblDia_15.Text = "1"
        '
        '_PainelDia_14
        '
        Me._PainelDia_14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_14.Controls.Add(Me._lblDia_14)
        Me._PainelDia_14.Controls.Add(Me._lblValor_14)
        Me._PainelDia_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_14, CType(14, Short))
        Me._PainelDia_14.Location = New System.Drawing.Point(371, 120)
        Me._PainelDia_14.Name = "_PainelDia_14"
        Me._PainelDia_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_14.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_14.TabIndex = 40
        Me._PainelDia_14.TabStop = True
        '
        '_lblDia_14
        '
        Me._lblDia_14.AutoSize = True
        Me._lblDia_14.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_14, CType(14, Short))
        Me._lblDia_14.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_14.Name = "_lblDia_14"
        Me._lblDia_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_14.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_14.TabIndex = 42
        Me._lblDia_14.Text = "1"
        '
        '_lblValor_14
        '
        Me._lblValor_14.AutoSize = True
        Me._lblValor_14.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_14, CType(14, Short))
        Me._lblValor_14.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_14.Name = "_lblValor_14"
        Me._lblValor_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_14.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_14.TabIndex = 41
        Me._lblValor_14.Text = "999.999,00"
        Me._lblValor_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_13
        '
        Me._PainelDia_13.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_13.Controls.Add(Me._lblValor_13)
        Me._PainelDia_13.Controls.Add(Me._lblDia_13)
        Me._PainelDia_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_13, CType(13, Short))
        Me._PainelDia_13.Location = New System.Drawing.Point(311, 120)
        Me._PainelDia_13.Name = "_PainelDia_13"
        Me._PainelDia_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_13.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_13.TabIndex = 37
        Me._PainelDia_13.TabStop = True
        '
        '_lblValor_13
        '
        Me._lblValor_13.AutoSize = True
        Me._lblValor_13.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_13, CType(13, Short))
        Me._lblValor_13.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_13.Name = "_lblValor_13"
        Me._lblValor_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_13.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_13.TabIndex = 39
        Me._lblValor_13.Text = "999.999,00"
        Me._lblValor_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_13
        '
        Me._lblDia_13.AutoSize = True
        Me._lblDia_13.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_13, CType(13, Short))
        Me._lblDia_13.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_13.Name = "_lblDia_13"
        Me._lblDia_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_13.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_13.TabIndex = 38
        Me._lblDia_13.Text = "1"
        '
        '_PainelDia_12
        '
        Me._PainelDia_12.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_12.Controls.Add(Me._lblValor_12)
        Me._PainelDia_12.Controls.Add(Me._lblDia_12)
        Me._PainelDia_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_12, CType(12, Short))
        Me._PainelDia_12.Location = New System.Drawing.Point(251, 120)
        Me._PainelDia_12.Name = "_PainelDia_12"
        Me._PainelDia_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_12.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_12.TabIndex = 34
        Me._PainelDia_12.TabStop = True
        '
        '_lblValor_12
        '
        Me._lblValor_12.AutoSize = True
        Me._lblValor_12.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_12, CType(12, Short))
        Me._lblValor_12.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_12.Name = "_lblValor_12"
        Me._lblValor_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_12.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_12.TabIndex = 36
        Me._lblValor_12.Text = "999.999,00"
        Me._lblValor_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_12
        '
        Me._lblDia_12.AutoSize = True
        Me._lblDia_12.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_12, CType(12, Short))
        Me._lblDia_12.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_12.Name = "_lblDia_12"
        Me._lblDia_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_12.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_12.TabIndex = 35
        Me._lblDia_12.Text = "1"
        '
        '_PainelDia_11
        '
        Me._PainelDia_11.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_11.Controls.Add(Me._lblDia_11)
        Me._PainelDia_11.Controls.Add(Me._lblValor_11)
        Me._PainelDia_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_11, CType(11, Short))
        Me._PainelDia_11.Location = New System.Drawing.Point(191, 120)
        Me._PainelDia_11.Name = "_PainelDia_11"
        Me._PainelDia_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_11.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_11.TabIndex = 31
        Me._PainelDia_11.TabStop = True
        '
        '_lblDia_11
        '
        Me._lblDia_11.AutoSize = True
        Me._lblDia_11.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_11, CType(11, Short))
        Me._lblDia_11.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_11.Name = "_lblDia_11"
        Me._lblDia_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_11.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_11.TabIndex = 33
        Me._lblDia_11.Text = "1"
        '
        '_lblValor_11
        '
        Me._lblValor_11.AutoSize = True
        Me._lblValor_11.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_11, CType(11, Short))
        Me._lblValor_11.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_11.Name = "_lblValor_11"
        Me._lblValor_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_11.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_11.TabIndex = 32
        Me._lblValor_11.Text = "999.999,00"
        Me._lblValor_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_10
        '
        Me._PainelDia_10.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_10.Controls.Add(Me._lblDia_10)
        Me._PainelDia_10.Controls.Add(Me._lblValor_10)
        Me._PainelDia_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_10, CType(10, Short))
        Me._PainelDia_10.Location = New System.Drawing.Point(131, 120)
        Me._PainelDia_10.Name = "_PainelDia_10"
        Me._PainelDia_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_10.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_10.TabIndex = 28
        Me._PainelDia_10.TabStop = True
        '
        '_lblDia_10
        '
        Me._lblDia_10.AutoSize = True
        Me._lblDia_10.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_10, CType(10, Short))
        Me._lblDia_10.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_10.Name = "_lblDia_10"
        Me._lblDia_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_10.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_10.TabIndex = 30
        Me._lblDia_10.Text = "1"
        '
        '_lblValor_10
        '
        Me._lblValor_10.AutoSize = True
        Me._lblValor_10.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_10, CType(10, Short))
        Me._lblValor_10.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_10.Name = "_lblValor_10"
        Me._lblValor_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_10.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_10.TabIndex = 29
        Me._lblValor_10.Text = "999.999,00"
        Me._lblValor_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_9
        '
        Me._PainelDia_9.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_9.Controls.Add(Me._lblDia_9)
        Me._PainelDia_9.Controls.Add(Me._lblValor_9)
        Me._PainelDia_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_9, CType(9, Short))
        Me._PainelDia_9.Location = New System.Drawing.Point(71, 120)
        Me._PainelDia_9.Name = "_PainelDia_9"
        Me._PainelDia_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_9.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_9.TabIndex = 25
        Me._PainelDia_9.TabStop = True
        '
        '_lblDia_9
        '
        Me._lblDia_9.AutoSize = True
        Me._lblDia_9.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_9, CType(9, Short))
        Me._lblDia_9.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_9.Name = "_lblDia_9"
        Me._lblDia_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_9.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_9.TabIndex = 27
        Me._lblDia_9.Text = "1"
        '
        '_lblValor_9
        '
        Me._lblValor_9.AutoSize = True
        Me._lblValor_9.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_9, CType(9, Short))
        Me._lblValor_9.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_9.Name = "_lblValor_9"
        Me._lblValor_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_9.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_9.TabIndex = 26
        Me._lblValor_9.Text = "999.999,00"
        Me._lblValor_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_8
        '
        Me._PainelDia_8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_8.Controls.Add(Me._lblValor_8)
        Me._PainelDia_8.Controls.Add(Me._lblDia_8)
        Me._PainelDia_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_8, CType(8, Short))
        Me._PainelDia_8.Location = New System.Drawing.Point(11, 120)
        Me._PainelDia_8.Name = "_PainelDia_8"
        Me._PainelDia_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_8.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_8.TabIndex = 22
        Me._PainelDia_8.TabStop = True
        '
        '_lblValor_8
        '
        Me._lblValor_8.AutoSize = True
        Me._lblValor_8.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_8, CType(8, Short))
        Me._lblValor_8.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_8.Name = "_lblValor_8"
        Me._lblValor_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_8.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_8.TabIndex = 24
        Me._lblValor_8.Text = "999.999,00"
        Me._lblValor_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_8
        '
        Me._lblDia_8.AutoSize = True
        Me._lblDia_8.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_8, CType(8, Short))
        Me._lblDia_8.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_8.Name = "_lblDia_8"
        Me._lblDia_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_8.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_8.TabIndex = 23
        Me._lblDia_8.Text = "1"
        '
        '_PainelDia_7
        '
        Me._PainelDia_7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_7.Controls.Add(Me._lblValor_7)
        Me._PainelDia_7.Controls.Add(Me._lblDia_7)
        Me._PainelDia_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_7, CType(7, Short))
        Me._PainelDia_7.Location = New System.Drawing.Point(371, 72)
        Me._PainelDia_7.Name = "_PainelDia_7"
        Me._PainelDia_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_7.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_7.TabIndex = 19
        Me._PainelDia_7.TabStop = True
        '
        '_lblValor_7
        '
        Me._lblValor_7.AutoSize = True
        Me._lblValor_7.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_7, CType(7, Short))
        Me._lblValor_7.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_7.Name = "_lblValor_7"
        Me._lblValor_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_7.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_7.TabIndex = 21
        Me._lblValor_7.Text = "999.999,00"
        Me._lblValor_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_7
        '
        Me._lblDia_7.AutoSize = True
        Me._lblDia_7.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_7, CType(7, Short))
        Me._lblDia_7.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_7.Name = "_lblDia_7"
        Me._lblDia_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_7.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_7.TabIndex = 20
        Me._lblDia_7.Text = "1"
        '
        '_PainelDia_6
        '
        Me._PainelDia_6.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_6.Controls.Add(Me._lblDia_6)
        Me._PainelDia_6.Controls.Add(Me._lblValor_6)
        Me._PainelDia_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_6, CType(6, Short))
        Me._PainelDia_6.Location = New System.Drawing.Point(311, 72)
        Me._PainelDia_6.Name = "_PainelDia_6"
        Me._PainelDia_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_6.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_6.TabIndex = 16
        Me._PainelDia_6.TabStop = True
        '
        '_lblDia_6
        '
        Me._lblDia_6.AutoSize = True
        Me._lblDia_6.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_6, CType(6, Short))
        Me._lblDia_6.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_6.Name = "_lblDia_6"
        Me._lblDia_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_6.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_6.TabIndex = 18
        Me._lblDia_6.Text = "1"
        '
        '_lblValor_6
        '
        Me._lblValor_6.AutoSize = True
        Me._lblValor_6.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_6, CType(6, Short))
        Me._lblValor_6.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_6.Name = "_lblValor_6"
        Me._lblValor_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_6.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_6.TabIndex = 17
        Me._lblValor_6.Text = "999.999,00"
        Me._lblValor_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_5
        '
        Me._PainelDia_5.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_5.Controls.Add(Me._lblDia_5)
        Me._PainelDia_5.Controls.Add(Me._lblValor_5)
        Me._PainelDia_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_5, CType(5, Short))
        Me._PainelDia_5.Location = New System.Drawing.Point(251, 72)
        Me._PainelDia_5.Name = "_PainelDia_5"
        Me._PainelDia_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_5.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_5.TabIndex = 13
        Me._PainelDia_5.TabStop = True
        '
        '_lblDia_5
        '
        Me._lblDia_5.AutoSize = True
        Me._lblDia_5.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_5, CType(5, Short))
        Me._lblDia_5.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_5.Name = "_lblDia_5"
        Me._lblDia_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_5.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_5.TabIndex = 15
        Me._lblDia_5.Text = "1"
        '
        '_lblValor_5
        '
        Me._lblValor_5.AutoSize = True
        Me._lblValor_5.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_5, CType(5, Short))
        Me._lblValor_5.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_5.Name = "_lblValor_5"
        Me._lblValor_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_5.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_5.TabIndex = 14
        Me._lblValor_5.Text = "999.999,00"
        Me._lblValor_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_PainelDia_4
        '
        Me._PainelDia_4.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_4.Controls.Add(Me._lblValor_4)
        Me._PainelDia_4.Controls.Add(Me._lblDia_4)
        Me._PainelDia_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_4, CType(4, Short))
        Me._PainelDia_4.Location = New System.Drawing.Point(191, 72)
        Me._PainelDia_4.Name = "_PainelDia_4"
        Me._PainelDia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_4.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_4.TabIndex = 10
        Me._PainelDia_4.TabStop = True
        '
        '_lblValor_4
        '
        Me._lblValor_4.AutoSize = True
        Me._lblValor_4.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_4, CType(4, Short))
        Me._lblValor_4.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_4.Name = "_lblValor_4"
        Me._lblValor_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_4.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_4.TabIndex = 12
        Me._lblValor_4.Text = "999.999,00"
        Me._lblValor_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_4
        '
        Me._lblDia_4.AutoSize = True
        Me._lblDia_4.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_4, CType(4, Short))
        Me._lblDia_4.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_4.Name = "_lblDia_4"
        Me._lblDia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_4.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_4.TabIndex = 11
        Me._lblDia_4.Text = "1"
        '
        '_PainelDia_3
        '
        Me._PainelDia_3.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_3.Controls.Add(Me._lblValor_3)
        Me._PainelDia_3.Controls.Add(Me._lblDia_3)
        Me._PainelDia_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_3, CType(3, Short))
        Me._PainelDia_3.Location = New System.Drawing.Point(131, 72)
        Me._PainelDia_3.Name = "_PainelDia_3"
        Me._PainelDia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_3.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_3.TabIndex = 7
        Me._PainelDia_3.TabStop = True
        '
        '_lblValor_3
        '
        Me._lblValor_3.AutoSize = True
        Me._lblValor_3.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_3, CType(3, Short))
        Me._lblValor_3.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_3.Name = "_lblValor_3"
        Me._lblValor_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_3.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_3.TabIndex = 9
        Me._lblValor_3.Text = "999.999,00"
        Me._lblValor_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_3
        '
        Me._lblDia_3.AutoSize = True
        Me._lblDia_3.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_3, CType(3, Short))
        Me._lblDia_3.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_3.Name = "_lblDia_3"
        Me._lblDia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_3.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_3.TabIndex = 8
        Me._lblDia_3.Text = "1"
        '
        '_PainelDia_2
        '
        Me._PainelDia_2.BackColor = System.Drawing.SystemColors.Window
        Me._PainelDia_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_2.Controls.Add(Me._lblValor_2)
        Me._PainelDia_2.Controls.Add(Me._lblDia_2)
        Me._PainelDia_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_2, CType(2, Short))
        Me._PainelDia_2.Location = New System.Drawing.Point(71, 72)
        Me._PainelDia_2.Name = "_PainelDia_2"
        Me._PainelDia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_2.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_2.TabIndex = 4
        Me._PainelDia_2.TabStop = True
        '
        '_lblValor_2
        '
        Me._lblValor_2.AutoSize = True
        Me._lblValor_2.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblValor_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblValor_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.SetIndex(Me._lblValor_2, CType(2, Short))
        Me._lblValor_2.Location = New System.Drawing.Point(0, 27)
        Me._lblValor_2.Name = "_lblValor_2"
        Me._lblValor_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValor_2.Size = New System.Drawing.Size(59, 16)
        Me._lblValor_2.TabIndex = 6
        Me._lblValor_2.Text = "999.999,00"
        Me._lblValor_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDia_2
        '
        Me._lblDia_2.AutoSize = True
        Me._lblDia_2.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_2, CType(2, Short))
        Me._lblDia_2.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_2.Name = "_lblDia_2"
        Me._lblDia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_2.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_2.TabIndex = 5
        Me._lblDia_2.Text = "1"
        '
        '_PainelDia_1
        '
        Me._PainelDia_1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me._PainelDia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._PainelDia_1.Controls.Add(Me._lblDia_1)
        Me._PainelDia_1.Controls.Add(Me._lblValor_1)
        Me._PainelDia_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._PainelDia_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PainelDia_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PainelDia.SetIndex(Me._PainelDia_1, CType(1, Short))
        Me._PainelDia_1.Location = New System.Drawing.Point(11, 72)
        Me._PainelDia_1.Name = "_PainelDia_1"
        Me._PainelDia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PainelDia_1.Size = New System.Drawing.Size(61, 49)
        Me._PainelDia_1.TabIndex = 1
        Me._PainelDia_1.TabStop = True
        '
        '_lblDia_1
        '
        Me._lblDia_1.AutoSize = True
        Me._lblDia_1.BackColor = System.Drawing.Color.Transparent
        Me._lblDia_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDia_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDia_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDia.SetIndex(Me._lblDia_1, CType(1, Short))
        Me._lblDia_1.Location = New System.Drawing.Point(2, 2)
        Me._lblDia_1.Name = "_lblDia_1"
        Me._lblDia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDia_1.Size = New System.Drawing.Size(10, 16)
        Me._lblDia_1.TabIndex = 3
        Me._lblDia_1.Text = "1"
        '
        '_lblValor_1
        '
        Me._lblValor_1.AutoSize = True
        Me._lblValor_1.BackColor = System.Drawing.Color.Transparent
        Me._lblValor_1.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
