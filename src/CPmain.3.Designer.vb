Partial Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ComboBox19.Text = "12"
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox20.Location = New System.Drawing.Point(84, 112)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox20.TabIndex = 133
        Me.ComboBox20.Text = "16"
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(6, 112)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(42, 18)
        Me.TextBox37.TabIndex = 132
        Me.TextBox37.Text = "0"
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(54, 115)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(24, 12)
        Me.Label294.TabIndex = 49
        Me.Label294.Tag = ""
        Me.Label294.Text = "ø del"
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(211, 20)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(27, 12)
        Me.Label295.TabIndex = 50
        Me.Label295.Tag = ""
        Me.Label295.Text = "cm   ("
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(211, 39)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(27, 12)
        Me.Label296.TabIndex = 51
        Me.Label296.Tag = ""
        Me.Label296.Text = "cm   ("
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(6, 17)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(42, 18)
        Me.TextBox38.TabIndex = 120
        Me.TextBox38.Text = "0"
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(6, 36)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(42, 18)
        Me.TextBox39.TabIndex = 123
        Me.TextBox39.Text = "1"
        Me.GroupBox10.Controls.Add(Me.Label231)
        Me.GroupBox10.Controls.Add(Me.Label232)
        Me.GroupBox10.Controls.Add(Me.Label233)
        Me.GroupBox10.Controls.Add(Me.Label236)
        Me.GroupBox10.Controls.Add(Me.Label237)
        Me.GroupBox10.Controls.Add(Me.Label238)
        Me.GroupBox10.Controls.Add(Me.Label239)
        Me.GroupBox10.Controls.Add(Me.Label240)
        Me.GroupBox10.Controls.Add(Me.Label241)
        Me.GroupBox10.Controls.Add(Me.Label242)
        Me.GroupBox10.Controls.Add(Me.Label243)
        Me.GroupBox10.Controls.Add(Me.Label244)
        Me.GroupBox10.Controls.Add(Me.Label245)
        Me.GroupBox10.Controls.Add(Me.Label246)
        Me.GroupBox10.Controls.Add(Me.Label247)
        Me.GroupBox10.Controls.Add(Me.Label248)
        Me.GroupBox10.Controls.Add(Me.Label249)
        Me.GroupBox10.Controls.Add(Me.Label250)
        Me.GroupBox10.Controls.Add(Me.Label251)
        Me.GroupBox10.Controls.Add(Me.TextBox18)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(Me.TextBox26)
        Me.GroupBox10.Controls.Add(Me.Label254)
        Me.GroupBox10.Controls.Add(Me.Label255)
        Me.GroupBox10.Controls.Add(Me.Label256)
        Me.GroupBox10.Controls.Add(Me.Label257)
        Me.GroupBox10.Controls.Add(Me.ComboBox7)
        Me.GroupBox10.Controls.Add(Me.ComboBox8)
        Me.GroupBox10.Controls.Add(Me.ComboBox9)
        Me.GroupBox10.Controls.Add(Me.ComboBox10)
        Me.GroupBox10.Controls.Add(Me.Label258)
        Me.GroupBox10.Controls.Add(Me.TextBox27)
        Me.GroupBox10.Controls.Add(Me.Label259)
        Me.GroupBox10.Controls.Add(Me.TextBox28)
        Me.GroupBox10.Controls.Add(Me.Label260)
        Me.GroupBox10.Controls.Add(Me.ComboBox13)
        Me.GroupBox10.Controls.Add(Me.ComboBox14)
        Me.GroupBox10.Controls.Add(Me.TextBox29)
        Me.GroupBox10.Controls.Add(Me.Label261)
        Me.GroupBox10.Controls.Add(Me.Label262)
        Me.GroupBox10.Controls.Add(Me.Label263)
        Me.GroupBox10.Controls.Add(Me.TextBox30)
        Me.GroupBox10.Controls.Add(Me.TextBox31)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(335, 195)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(311, 152)
        Me.GroupBox10.TabIndex = 30
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Armado superior Y"
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(283, 135)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(26, 12)
        Me.Label231.TabIndex = 74
        Me.Label231.Tag = ""
        Me.Label231.Text = "cm2)"
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(242, 135)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(40, 13)
        Me.Label232.TabIndex = 73
        Me.Label232.Tag = ""
        Me.Label232.Text = "0"
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(163, 135)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(73, 12)
        Me.Label233.TabIndex = 72
        Me.Label233.Tag = ""
        Me.Label233.Text = "(Área superior Y:"
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(230, 115)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(8, 12)
        Me.Label236.TabIndex = 69
        Me.Label236.Tag = ""
        Me.Label236.Text = "("
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(230, 96)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(8, 12)
        Me.Label237.TabIndex = 68
        Me.Label237.Tag = ""
        Me.Label237.Text = "("
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(230, 77)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(8, 12)
        Me.Label238.TabIndex = 67
        Me.Label238.Tag = ""
        Me.Label238.Text = "("
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(230, 58)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(8, 12)
        Me.Label239.TabIndex = 66
        Me.Label239.Tag = ""
        Me.Label239.Text = "("
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(283, 115)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(26, 12)
        Me.Label240.TabIndex = 65
        Me.Label240.Tag = ""
        Me.Label240.Text = "cm2)"
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(242, 115)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(40, 13)
        Me.Label241.TabIndex = 64
        Me.Label241.Tag = ""
        Me.Label241.Text = "0"
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(283, 96)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(26, 12)
        Me.Label242.TabIndex = 63
        Me.Label242.Tag = ""
        Me.Label242.Text = "cm2)"
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(242, 96)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(40, 13)
        Me.Label243.TabIndex = 62
        Me.Label243.Tag = ""
        Me.Label243.Text = "0"
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(283, 77)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(26, 12)
        Me.Label244.TabIndex = 61
        Me.Label244.Tag = ""
        Me.Label244.Text = "cm2)"
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(242, 77)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(40, 13)
        Me.Label245.TabIndex = 60
        Me.Label245.Tag = ""
        Me.Label245.Text = "0"
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(283, 58)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(26, 12)
        Me.Label246.TabIndex = 59
        Me.Label246.Tag = ""
        Me.Label246.Text = "cm2)"
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(242, 58)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(40, 13)
        Me.Label247.TabIndex = 58
        Me.Label247.Tag = ""
        Me.Label247.Text = "0"
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(283, 39)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(26, 12)
        Me.Label248.TabIndex = 57
        Me.Label248.Tag = ""
        Me.Label248.Text = "cm2)"
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(242, 39)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(40, 13)
        Me.Label249.TabIndex = 56
        Me.Label249.Tag = ""
        Me.Label249.Text = "0"
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(283, 20)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(26, 12)
        Me.Label250.TabIndex = 55
        Me.Label250.Tag = ""
        Me.Label250.Text = "cm2)"
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(242, 20)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(40, 13)
        Me.Label251.TabIndex = 54
        Me.Label251.Tag = ""
        Me.Label251.Text = "0"
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(163, 17)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(42, 18)
        Me.TextBox18.TabIndex = 82
        Me.TextBox18.Text = "15"
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(163, 36)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(42, 18)
        Me.TextBox19.TabIndex = 85
        Me.TextBox19.Text = "15"
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(6, 55)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(42, 18)
        Me.TextBox26.TabIndex = 86
        Me.TextBox26.Text = "0"
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(54, 20)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(24, 12)
        Me.Label254.TabIndex = 28
        Me.Label254.Tag = ""
        Me.Label254.Text = "ø del"
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(54, 39)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(24, 12)
        Me.Label255.TabIndex = 29
        Me.Label255.Tag = ""
        Me.Label255.Text = "ø del"
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(132, 20)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(25, 12)
        Me.Label256.TabIndex = 30
        Me.Label256.Tag = ""
        Me.Label256.Text = "cada"
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(132, 39)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(25, 12)
        Me.Label257.TabIndex = 31
        Me.Label257.Tag = ""
        Me.Label257.Text = "cada"
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox7.Location = New System.Drawing.Point(84, 17)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox7.TabIndex = 81
        Me.ComboBox7.Text = "10"
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox8.Location = New System.Drawing.Point(84, 36)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox8.TabIndex = 84
        Me.ComboBox8.Text = "12"
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox9.Location = New System.Drawing.Point(84, 55)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox9.TabIndex = 87
        Me.ComboBox9.Text = "8"
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox10.Location = New System.Drawing.Point(84, 74)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox10.TabIndex = 89
        Me.ComboBox10.Text = "10"
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(54, 58)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(24, 12)
        Me.Label258.TabIndex = 41
        Me.Label258.Tag = ""
        Me.Label258.Text = "ø del"
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(6, 74)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(42, 18)
        Me.TextBox27.TabIndex = 88
        Me.TextBox27.Text = "0"
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(54, 77)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(24, 12)
        Me.Label259.TabIndex = 43
        Me.Label259.Tag = ""
        Me.Label259.Text = "ø del"
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(6, 93)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(42, 18)
        Me.TextBox28.TabIndex = 90
        Me.TextBox28.Text = "0"
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(54, 96)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(24, 12)
        Me.Label260.TabIndex = 45
        Me.Label260.Tag = ""
        Me.Label260.Text = "ø del"
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox13.Location = New System.Drawing.Point(84, 93)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox13.TabIndex = 91
        Me.ComboBox13.Text = "12"
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox14.Location = New System.Drawing.Point(84, 112)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox14.TabIndex = 93
        Me.ComboBox14.Text = "16"
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(6, 112)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(42, 18)
        Me.TextBox29.TabIndex = 92
        Me.TextBox29.Text = "0"
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(54, 115)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(24, 12)
        Me.Label261.TabIndex = 49
        Me.Label261.Tag = ""
        Me.Label261.Text = "ø del"
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(211, 20)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(27, 12)
        Me.Label262.TabIndex = 50
        Me.Label262.Tag = ""
        Me.Label262.Text = "cm   ("
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(211, 39)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(27, 12)
        Me.Label263.TabIndex = 51
        Me.Label263.Tag = ""
        Me.Label263.Text = "cm   ("
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(6, 17)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(42, 18)
        Me.TextBox30.TabIndex = 80
        Me.TextBox30.Text = "0"
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(6, 36)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(42, 18)
        Me.TextBox31.TabIndex = 83
        Me.TextBox31.Text = "1"
        Me.GroupBox12.Controls.Add(Me.Label297)
        Me.GroupBox12.Controls.Add(Me.Label298)
        Me.GroupBox12.Controls.Add(Me.Label299)
        Me.GroupBox12.Controls.Add(Me.Label302)
        Me.GroupBox12.Controls.Add(Me.Label303)
        Me.GroupBox12.Controls.Add(Me.Label304)
        Me.GroupBox12.Controls.Add(Me.Label305)
        Me.GroupBox12.Controls.Add(Me.Label306)
        Me.GroupBox12.Controls.Add(Me.Label307)
        Me.GroupBox12.Controls.Add(Me.Label308)
        Me.GroupBox12.Controls.Add(Me.Label309)
        Me.GroupBox12.Controls.Add(Me.Label310)
        Me.GroupBox12.Controls.Add(Me.Label311)
        Me.GroupBox12.Controls.Add(Me.Label312)
        Me.GroupBox12.Controls.Add(Me.Label313)
        Me.GroupBox12.Controls.Add(Me.Label314)
        Me.GroupBox12.Controls.Add(Me.Label315)
        Me.GroupBox12.Controls.Add(Me.Label316)
        Me.GroupBox12.Controls.Add(Me.Label317)
        Me.GroupBox12.Controls.Add(Me.TextBox40)
        Me.GroupBox12.Controls.Add(Me.TextBox41)
        Me.GroupBox12.Controls.Add(Me.TextBox42)
        Me.GroupBox12.Controls.Add(Me.Label320)
        Me.GroupBox12.Controls.Add(Me.Label321)
        Me.GroupBox12.Controls.Add(Me.Label322)
        Me.GroupBox12.Controls.Add(Me.Label323)
        Me.GroupBox12.Controls.Add(Me.ComboBox21)
        Me.GroupBox12.Controls.Add(Me.ComboBox22)
        Me.GroupBox12.Controls.Add(Me.ComboBox23)
        Me.GroupBox12.Controls.Add(Me.ComboBox24)
        Me.GroupBox12.Controls.Add(Me.Label324)
        Me.GroupBox12.Controls.Add(Me.TextBox43)
        Me.GroupBox12.Controls.Add(Me.Label325)
        Me.GroupBox12.Controls.Add(Me.TextBox44)
        Me.GroupBox12.Controls.Add(Me.Label326)
        Me.GroupBox12.Controls.Add(Me.ComboBox25)
        Me.GroupBox12.Controls.Add(Me.ComboBox26)
        Me.GroupBox12.Controls.Add(Me.TextBox45)
        Me.GroupBox12.Controls.Add(Me.Label327)
        Me.GroupBox12.Controls.Add(Me.Label328)
        Me.GroupBox12.Controls.Add(Me.Label329)
        Me.GroupBox12.Controls.Add(Me.TextBox46)
        Me.GroupBox12.Controls.Add(Me.TextBox47)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(14, 353)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(311, 152)
        Me.GroupBox12.TabIndex = 40
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Armado inferior X"
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(283, 135)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(26, 12)
        Me.Label297.TabIndex = 74
        Me.Label297.Tag = ""
        Me.Label297.Text = "cm2)"
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(242, 135)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 13)
        Me.Label298.TabIndex = 73
        Me.Label298.Tag = ""
        Me.Label298.Text = "0"
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(167, 135)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(69, 12)
        Me.Label299.TabIndex = 72
        Me.Label299.Tag = ""
        Me.Label299.Text = "(Área inferior X:"
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(230, 115)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(8, 12)
        Me.Label302.TabIndex = 69
        Me.Label302.Tag = ""
        Me.Label302.Text = "("
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(230, 96)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(8, 12)
        Me.Label303.TabIndex = 68
        Me.Label303.Tag = ""
        Me.Label303.Text = "("
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(230, 77)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(8, 12)
        Me.Label304.TabIndex = 67
        Me.Label304.Tag = ""
        Me.Label304.Text = "("
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(230, 58)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(8, 12)
        Me.Label305.TabIndex = 66
        Me.Label305.Tag = ""
        Me.Label305.Text = "("
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(283, 115)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(26, 12)
        Me.Label306.TabIndex = 65
        Me.Label306.Tag = ""
        Me.Label306.Text = "cm2)"
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(242, 115)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(40, 13)
        Me.Label307.TabIndex = 64
        Me.Label307.Tag = ""
        Me.Label307.Text = "0"
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(283, 96)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(26, 12)
        Me.Label308.TabIndex = 63
        Me.Label308.Tag = ""
        Me.Label308.Text = "cm2)"
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(242, 96)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(40, 13)
        Me.Label309.TabIndex = 62
        Me.Label309.Tag = ""
        Me.Label309.Text = "0"
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(283, 77)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(26, 12)
        Me.Label310.TabIndex = 61
        Me.Label310.Tag = ""
        Me.Label310.Text = "cm2)"
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(242, 77)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(40, 13)
        Me.Label311.TabIndex = 60
        Me.Label311.Tag = ""
        Me.Label311.Text = "0"
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(283, 58)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(26, 12)
        Me.Label312.TabIndex = 59
        Me.Label312.Tag = ""
        Me.Label312.Text = "cm2)"
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(242, 58)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 13)
        Me.Label313.TabIndex = 58
        Me.Label313.Tag = ""
        Me.Label313.Text = "0"
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(283, 39)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(26, 12)
        Me.Label314.TabIndex = 57
        Me.Label314.Tag = ""
        Me.Label314.Text = "cm2)"
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(242, 39)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 13)
        Me.Label315.TabIndex = 56
        Me.Label315.Tag = ""
        Me.Label315.Text = "0"
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(283, 20)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(26, 12)
        Me.Label316.TabIndex = 55
        Me.Label316.Tag = ""
        Me.Label316.Text = "cm2)"
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(242, 20)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 54
        Me.Label317.Tag = ""
        Me.Label317.Text = "0"
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(163, 17)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(42, 18)
        Me.TextBox40.TabIndex = 102
        Me.TextBox40.Text = "15"
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(163, 36)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(42, 18)
        Me.TextBox41.TabIndex = 105
        Me.TextBox41.Text = "15"
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(6, 55)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(42, 18)
        Me.TextBox42.TabIndex = 106
        Me.TextBox42.Text = "0"
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(54, 20)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(24, 12)
        Me.Label320.TabIndex = 28
        Me.Label320.Tag = ""
        Me.Label320.Text = "ø del"
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(54, 39)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(24, 12)
        Me.Label321.TabIndex = 29
        Me.Label321.Tag = ""
        Me.Label321.Text = "ø del"
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(132, 20)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(25, 12)
        Me.Label322.TabIndex = 30
        Me.Label322.Tag = ""
        Me.Label322.Text = "cada"
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(132, 39)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(25, 12)
        Me.Label323.TabIndex = 31
        Me.Label323.Tag = ""
        Me.Label323.Text = "cada"
        Me.ComboBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox21.Location = New System.Drawing.Point(84, 17)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox21.TabIndex = 101
        Me.ComboBox21.Text = "10"
        Me.ComboBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox22.Location = New System.Drawing.Point(84, 36)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox22.TabIndex = 104
        Me.ComboBox22.Text = "12"
        Me.ComboBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox23.Location = New System.Drawing.Point(84, 55)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox23.TabIndex = 107
        Me.ComboBox23.Text = "8"
        Me.ComboBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox24.Location = New System.Drawing.Point(84, 74)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox24.TabIndex = 109
        Me.ComboBox24.Text = "10"
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(54, 58)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(24, 12)
        Me.Label324.TabIndex = 41
        Me.Label324.Tag = ""
        Me.Label324.Text = "ø del"
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(6, 74)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(42, 18)
        Me.TextBox43.TabIndex = 108
        Me.TextBox43.Text = "0"
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(54, 77)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(24, 12)
        Me.Label325.TabIndex = 43
        Me.Label325.Tag = ""
        Me.Label325.Text = "ø del"
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(6, 93)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(42, 18)
        Me.TextBox44.TabIndex = 110
        Me.TextBox44.Text = "0"
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(54, 96)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(24, 12)
        Me.Label326.TabIndex = 45
        Me.Label326.Tag = ""
        Me.Label326.Text = "ø del"
        Me.ComboBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox25.Location = New System.Drawing.Point(84, 93)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox25.TabIndex = 111
        Me.ComboBox25.Text = "12"
        Me.ComboBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox26.Location = New System.Drawing.Point(84, 112)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox26.TabIndex = 113
        Me.ComboBox26.Text = "16"
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(6, 112)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(42, 18)
        Me.TextBox45.TabIndex = 112
        Me.TextBox45.Text = "0"
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(54, 115)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(24, 12)
    End Sub
End Class
