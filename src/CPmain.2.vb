Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.GroupBox14.Location = New System.Drawing.Point(201, 19)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(445, 170)
        Me.GroupBox14.TabIndex = 60
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Resultados"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(345, 134)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(40, 13)
        Me.Label72.TabIndex = 136
        Me.Label72.Tag = ""
        Me.Label72.Text = "0"
        Me.Label72.Visible = False
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(111, 79)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 13)
        Me.Label71.TabIndex = 135
        Me.Label71.Tag = ""
        Me.Label71.Text = "0"
        Me.Label71.Visible = False
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(388, 146)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(55, 20)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Cancelar"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(157, 91)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 20)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Cancelar"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(306, 146)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(76, 20)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "Devolver valor"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(75, 91)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Devolver valor"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(240, 116)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(74, 12)
        Me.Label349.TabIndex = 129
        Me.Label349.Tag = ""
        Me.Label349.Text = "Cuantía total:"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(298, 123)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(35, 12)
        Me.Label355.TabIndex = 130
        Me.Label355.Tag = ""
        Me.Label355.Text = "______"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(240, 60)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(66, 12)
        Me.Label343.TabIndex = 129
        Me.Label343.Tag = ""
        Me.Label343.Text = "Dirección Y:"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(391, 134)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(15, 12)
        Me.Label348.TabIndex = 118
        Me.Label348.Tag = ""
        Me.Label348.Text = "‰"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(240, 22)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(67, 12)
        Me.Label344.TabIndex = 128
        Me.Label344.Tag = ""
        Me.Label344.Text = "Dirección X:"
        '
        'Label346
        '
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(345, 134)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(40, 13)
        Me.Label346.TabIndex = 122
        Me.Label346.Tag = ""
        Me.Label346.Text = "0"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(391, 78)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(15, 12)
        Me.Label347.TabIndex = 118
        Me.Label347.Tag = ""
        Me.Label347.Text = "‰"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(274, 134)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(66, 12)
        Me.Label345.TabIndex = 119
        Me.Label345.Tag = ""
        Me.Label345.Text = "ρs = √ ρx * ρy ="
        '
        'Label350
        '
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(345, 78)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(40, 13)
        Me.Label350.TabIndex = 122
        Me.Label350.Tag = ""
        Me.Label350.Text = "0"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(224, 78)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(115, 12)
        Me.Label352.TabIndex = 119
        Me.Label352.Tag = ""
        Me.Label352.Text = "ρy = (Asy + Aiy) / ( bx * d) ="
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(391, 41)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(15, 12)
        Me.Label357.TabIndex = 108
        Me.Label357.Tag = ""
        Me.Label357.Text = "‰"
        '
        'Label360
        '
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(345, 41)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(40, 13)
        Me.Label360.TabIndex = 112
        Me.Label360.Tag = ""
        Me.Label360.Text = "0"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(224, 41)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(115, 12)
        Me.Label362.TabIndex = 109
        Me.Label362.Tag = ""
        Me.Label362.Text = "ρx = (Asx + Aix) / ( by * d) ="
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(6, 98)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(46, 12)
        Me.Label342.TabIndex = 107
        Me.Label342.Tag = ""
        Me.Label342.Text = "Inferior:"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(6, 22)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(51, 12)
        Me.Label341.TabIndex = 106
        Me.Label341.Tag = ""
        Me.Label341.Text = "Superior:"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(157, 154)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(15, 12)
        Me.Label319.TabIndex = 105
        Me.Label319.Tag = ""
        Me.Label319.Text = "‰"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(157, 135)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(15, 12)
        Me.Label330.TabIndex = 103
        Me.Label330.Tag = ""
        Me.Label330.Text = "‰"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(157, 116)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(15, 12)
        Me.Label333.TabIndex = 96
        Me.Label333.Tag = ""
        Me.Label333.Text = "‰"
        '
        'Label334
        '
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(111, 154)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(40, 13)
        Me.Label334.TabIndex = 102
        Me.Label334.Tag = ""
        Me.Label334.Text = "0"
        '
        'Label335
        '
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(111, 135)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(40, 13)
        Me.Label335.TabIndex = 101
        Me.Label335.Tag = ""
        Me.Label335.Text = "0"
        '
        'Label336
        '
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(111, 116)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(40, 13)
        Me.Label336.TabIndex = 100
        Me.Label336.Tag = ""
        Me.Label336.Text = "0"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(19, 135)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(86, 12)
        Me.Label337.TabIndex = 98
        Me.Label337.Tag = ""
        Me.Label337.Text = "ρiy = Asy / (bx * d) ="
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(17, 116)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(88, 12)
        Me.Label338.TabIndex = 97
        Me.Label338.Tag = ""
        Me.Label338.Text = "ρix = Asx / ( by * d) ="
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(59, 143)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(40, 12)
        Me.Label339.TabIndex = 104
        Me.Label339.Tag = ""
        Me.Label339.Text = "_______"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(38, 154)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(67, 12)
        Me.Label340.TabIndex = 99
        Me.Label340.Tag = ""
        Me.Label340.Text = "ρi = √ ρix * ρiy ="
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(157, 79)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(15, 12)
        Me.Label225.TabIndex = 95
        Me.Label225.Tag = ""
        Me.Label225.Text = "‰"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(157, 60)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(15, 12)
        Me.Label226.TabIndex = 93
        Me.Label226.Tag = ""
        Me.Label226.Text = "‰"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(157, 41)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(15, 12)
        Me.Label230.TabIndex = 86
        Me.Label230.Tag = ""
        Me.Label230.Text = "‰"
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(111, 79)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(40, 13)
        Me.Label234.TabIndex = 92
        Me.Label234.Tag = ""
        Me.Label234.Text = "0"
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(111, 60)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(40, 13)
        Me.Label235.TabIndex = 91
        Me.Label235.Tag = ""
        Me.Label235.Text = "0"
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(111, 41)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(40, 13)
        Me.Label267.TabIndex = 90
        Me.Label267.Tag = ""
        Me.Label267.Text = "0"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(16, 60)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(89, 12)
        Me.Label268.TabIndex = 88
        Me.Label268.Tag = ""
        Me.Label268.Text = "ρsy = Asy / (bx * d) ="
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(14, 41)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(91, 12)
        Me.Label300.TabIndex = 87
        Me.Label300.Tag = ""
        Me.Label300.Text = "ρsx = Asx / ( by * d) ="
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(53, 68)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(45, 12)
        Me.Label301.TabIndex = 94
        Me.Label301.Tag = ""
        Me.Label301.Text = "________"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(29, 78)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(76, 12)
        Me.Label318.TabIndex = 89
        Me.Label318.Tag = ""
        Me.Label318.Text = "ρs = √ ρsx * ρsy ="
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label354)
        Me.GroupBox13.Controls.Add(Me.Label353)
        Me.GroupBox13.Controls.Add(Me.Label351)
        Me.GroupBox13.Controls.Add(Me.ComboBox27)
        Me.GroupBox13.Controls.Add(Me.Label199)
        Me.GroupBox13.Controls.Add(Me.Label200)
        Me.GroupBox13.Controls.Add(Me.Label252)
        Me.GroupBox13.Controls.Add(Me.TextBox49)
        Me.GroupBox13.Controls.Add(Me.Label253)
        Me.GroupBox13.Controls.Add(Me.Label285)
        Me.GroupBox13.Controls.Add(Me.Label286)
        Me.GroupBox13.Controls.Add(Me.Label332)
        Me.GroupBox13.Controls.Add(Me.TextBox17)
        Me.GroupBox13.Controls.Add(Me.Label331)
        Me.GroupBox13.Controls.Add(Me.Label195)
        Me.GroupBox13.Controls.Add(Me.TextBox21)
        Me.GroupBox13.Controls.Add(Me.TextBox22)
        Me.GroupBox13.Controls.Add(Me.Label196)
        Me.GroupBox13.Location = New System.Drawing.Point(14, 19)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(175, 170)
        Me.GroupBox13.TabIndex = 10
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Geometría"
        '
        'Label354
        '
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(103, 79)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(40, 13)
        Me.Label354.TabIndex = 177
        Me.Label354.Tag = ""
        Me.Label354.Text = "0"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(151, 78)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(13, 12)
        Me.Label353.TabIndex = 176
        Me.Label353.Text = "m"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(3, 78)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(94, 12)
        Me.Label351.TabIndex = 175
        Me.Label351.Text = "Canto útil d = c - r - ø ="
        '
        'ComboBox27
        '
        Me.ComboBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox27.Location = New System.Drawing.Point(103, 56)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox27.TabIndex = 52
        Me.ComboBox27.Text = "12"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(151, 60)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(21, 12)
        Me.Label199.TabIndex = 173
        Me.Label199.Tag = ""
        Me.Label199.Text = "mm"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(151, 41)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(21, 12)
        Me.Label200.TabIndex = 172
        Me.Label200.Tag = ""
        Me.Label200.Text = "mm"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(151, 22)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(13, 12)
        Me.Label252.TabIndex = 171
        Me.Label252.Tag = ""
        Me.Label252.Text = "m"
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(103, 19)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(42, 18)
        Me.TextBox49.TabIndex = 50
        Me.TextBox49.Text = "0.30"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(6, 60)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(91, 12)
        Me.Label253.TabIndex = 168
        Me.Label253.Tag = ""
        Me.Label253.Text = "Máximo ø a tracción:"
        Me.ToolTip1.SetToolTip(Me.Label253, "El canto útil se reduce en esta cantidad para poder considerarlo hasta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el centro de gravedad de la ar" & _
                "madura traccionada, con cruce de armaduras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Al reducir el canto" & _
                " útil se incrementa la cuantía.")
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(24, 41)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(73, 12)
        Me.Label285.TabIndex = 167
        Me.Label285.Tag = ""
        Me.Label285.Text = "Recubrimiento r:"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(57, 22)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(40, 12)
        Me.Label286.TabIndex = 166
        Me.Label286.Tag = ""
        Me.Label286.Text = "Canto c:"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(151, 117)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(13, 12)
        Me.Label332.TabIndex = 164
        Me.Label332.Tag = ""
        Me.Label332.Text = "m"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(103, 38)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(42, 18)
        Me.TextBox17.TabIndex = 51
        Me.TextBox17.Text = "45"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(151, 98)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(13, 12)
        Me.Label331.TabIndex = 163
        Me.Label331.Tag = ""
        Me.Label331.Text = "m"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(30, 97)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(67, 12)
        Me.Label195.TabIndex = 4
        Me.Label195.Text = "Ámbito Y ( bx ):"
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(103, 95)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(42, 18)
        Me.TextBox21.TabIndex = 53
        Me.TextBox21.Text = "1"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(103, 114)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(42, 18)
        Me.TextBox22.TabIndex = 54
        Me.TextBox22.Text = "1"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(29, 117)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(68, 12)
        Me.Label196.TabIndex = 5
        Me.Label196.Text = "Ámbito X ( by ):"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label264)
        Me.GroupBox11.Controls.Add(Me.Label265)
        Me.GroupBox11.Controls.Add(Me.Label266)
        Me.GroupBox11.Controls.Add(Me.Label269)
        Me.GroupBox11.Controls.Add(Me.Label270)
        Me.GroupBox11.Controls.Add(Me.Label271)
        Me.GroupBox11.Controls.Add(Me.Label272)
        Me.GroupBox11.Controls.Add(Me.Label273)
        Me.GroupBox11.Controls.Add(Me.Label274)
        Me.GroupBox11.Controls.Add(Me.Label275)
        Me.GroupBox11.Controls.Add(Me.Label276)
        Me.GroupBox11.Controls.Add(Me.Label277)
        Me.GroupBox11.Controls.Add(Me.Label278)
        Me.GroupBox11.Controls.Add(Me.Label279)
        Me.GroupBox11.Controls.Add(Me.Label280)
        Me.GroupBox11.Controls.Add(Me.Label281)
        Me.GroupBox11.Controls.Add(Me.Label282)
        Me.GroupBox11.Controls.Add(Me.Label283)
        Me.GroupBox11.Controls.Add(Me.Label284)
        Me.GroupBox11.Controls.Add(Me.TextBox32)
        Me.GroupBox11.Controls.Add(Me.TextBox33)
        Me.GroupBox11.Controls.Add(Me.TextBox34)
        Me.GroupBox11.Controls.Add(Me.Label287)
        Me.GroupBox11.Controls.Add(Me.Label288)
        Me.GroupBox11.Controls.Add(Me.Label289)
        Me.GroupBox11.Controls.Add(Me.Label290)
        Me.GroupBox11.Controls.Add(Me.ComboBox15)
        Me.GroupBox11.Controls.Add(Me.ComboBox16)
        Me.GroupBox11.Controls.Add(Me.ComboBox17)
        Me.GroupBox11.Controls.Add(Me.ComboBox18)
        Me.GroupBox11.Controls.Add(Me.Label291)
        Me.GroupBox11.Controls.Add(Me.TextBox35)
        Me.GroupBox11.Controls.Add(Me.Label292)
        Me.GroupBox11.Controls.Add(Me.TextBox36)
        Me.GroupBox11.Controls.Add(Me.Label293)
        Me.GroupBox11.Controls.Add(Me.ComboBox19)
        Me.GroupBox11.Controls.Add(Me.ComboBox20)
        Me.GroupBox11.Controls.Add(Me.TextBox37)
        Me.GroupBox11.Controls.Add(Me.Label294)
        Me.GroupBox11.Controls.Add(Me.Label295)
        Me.GroupBox11.Controls.Add(Me.Label296)
        Me.GroupBox11.Controls.Add(Me.TextBox38)
        Me.GroupBox11.Controls.Add(Me.TextBox39)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(335, 353)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(311, 152)
        Me.GroupBox11.TabIndex = 50
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Armado inferior Y"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(283, 135)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(26, 12)
        Me.Label264.TabIndex = 74
        Me.Label264.Tag = ""
        Me.Label264.Text = "cm2)"
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(242, 135)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(40, 13)
        Me.Label265.TabIndex = 73
        Me.Label265.Tag = ""
        Me.Label265.Text = "0"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(168, 135)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(68, 12)
        Me.Label266.TabIndex = 72
        Me.Label266.Tag = ""
        Me.Label266.Text = "(Área inferior Y:"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(230, 115)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(8, 12)
        Me.Label269.TabIndex = 69
        Me.Label269.Tag = ""
        Me.Label269.Text = "("
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(230, 96)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(8, 12)
        Me.Label270.TabIndex = 68
        Me.Label270.Tag = ""
        Me.Label270.Text = "("
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(230, 77)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(8, 12)
        Me.Label271.TabIndex = 67
        Me.Label271.Tag = ""
        Me.Label271.Text = "("
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(230, 58)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(8, 12)
        Me.Label272.TabIndex = 66
        Me.Label272.Tag = ""
        Me.Label272.Text = "("
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(283, 115)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(26, 12)
        Me.Label273.TabIndex = 65
        Me.Label273.Tag = ""
        Me.Label273.Text = "cm2)"
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(242, 115)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(40, 13)
        Me.Label274.TabIndex = 64
        Me.Label274.Tag = ""
        Me.Label274.Text = "0"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(283, 96)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(26, 12)
        Me.Label275.TabIndex = 63
        Me.Label275.Tag = ""
        Me.Label275.Text = "cm2)"
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(242, 96)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(40, 13)
        Me.Label276.TabIndex = 62
        Me.Label276.Tag = ""
        Me.Label276.Text = "0"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(283, 77)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(26, 12)
        Me.Label277.TabIndex = 61
        Me.Label277.Tag = ""
        Me.Label277.Text = "cm2)"
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(242, 77)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(40, 13)
        Me.Label278.TabIndex = 60
        Me.Label278.Tag = ""
        Me.Label278.Text = "0"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(283, 58)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(26, 12)
        Me.Label279.TabIndex = 59
        Me.Label279.Tag = ""
        Me.Label279.Text = "cm2)"
        '
        'Label280
        '
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(242, 58)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(40, 13)
        Me.Label280.TabIndex = 58
        Me.Label280.Tag = ""
        Me.Label280.Text = "0"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(283, 39)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(26, 12)
        Me.Label281.TabIndex = 57
        Me.Label281.Tag = ""
        Me.Label281.Text = "cm2)"
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(242, 39)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(40, 13)
        Me.Label282.TabIndex = 56
        Me.Label282.Tag = ""
        Me.Label282.Text = "0"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(283, 20)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(26, 12)
        Me.Label283.TabIndex = 55
        Me.Label283.Tag = ""
        Me.Label283.Text = "cm2)"
        '
        'Label284
        '
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(242, 20)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(40, 13)
        Me.Label284.TabIndex = 54
        Me.Label284.Tag = ""
        Me.Label284.Text = "0"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(163, 17)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(42, 18)
        Me.TextBox32.TabIndex = 122
        Me.TextBox32.Text = "15"
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(163, 36)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(42, 18)
        Me.TextBox33.TabIndex = 125
        Me.TextBox33.Text = "15"
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(6, 55)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(42, 18)
        Me.TextBox34.TabIndex = 126
        Me.TextBox34.Text = "0"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(54, 20)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(24, 12)
        Me.Label287.TabIndex = 28
        Me.Label287.Tag = ""
        Me.Label287.Text = "ø del"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(54, 39)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(24, 12)
        Me.Label288.TabIndex = 29
        Me.Label288.Tag = ""
        Me.Label288.Text = "ø del"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(132, 20)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(25, 12)
        Me.Label289.TabIndex = 30
        Me.Label289.Tag = ""
        Me.Label289.Text = "cada"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(132, 39)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(25, 12)
        Me.Label290.TabIndex = 31
        Me.Label290.Tag = ""
        Me.Label290.Text = "cada"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox15.Location = New System.Drawing.Point(84, 17)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox15.TabIndex = 121
        Me.ComboBox15.Text = "10"
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox16.Location = New System.Drawing.Point(84, 36)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox16.TabIndex = 124
        Me.ComboBox16.Text = "12"
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox17.Location = New System.Drawing.Point(84, 55)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox17.TabIndex = 127
        Me.ComboBox17.Text = "8"
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox18.Location = New System.Drawing.Point(84, 74)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox18.TabIndex = 129
        Me.ComboBox18.Text = "10"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(54, 58)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(24, 12)
        Me.Label291.TabIndex = 41
        Me.Label291.Tag = ""
        Me.Label291.Text = "ø del"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(6, 74)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(42, 18)
        Me.TextBox35.TabIndex = 128
        Me.TextBox35.Text = "0"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(54, 77)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(24, 12)
        Me.Label292.TabIndex = 43
        Me.Label292.Tag = ""
        Me.Label292.Text = "ø del"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(6, 93)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(42, 18)
        Me.TextBox36.TabIndex = 130
        Me.TextBox36.Text = "0"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(54, 96)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(24, 12)
        Me.Label293.TabIndex = 45
        Me.Label293.Tag = ""
        Me.Label293.Text = "ø del"
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox19.Location = New System.Drawing.Point(84, 93)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox19.TabIndex = 131
    End Sub


End Class
