Partial Class CPmain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPmain))
        Me.Label327.TabIndex = 49
        Me.Label327.Tag = ""
        Me.Label327.Text = "ø del"
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(211, 20)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(27, 12)
        Me.Label328.TabIndex = 50
        Me.Label328.Tag = ""
        Me.Label328.Text = "cm   ("
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(211, 39)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(27, 12)
        Me.Label329.TabIndex = 51
        Me.Label329.Tag = ""
        Me.Label329.Text = "cm   ("
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(6, 17)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(42, 18)
        Me.TextBox46.TabIndex = 100
        Me.TextBox46.Text = "0"
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(6, 36)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(42, 18)
        Me.TextBox47.TabIndex = 103
        Me.TextBox47.Text = "1"
        Me.GroupBox9.Controls.Add(Me.Label228)
        Me.GroupBox9.Controls.Add(Me.Label229)
        Me.GroupBox9.Controls.Add(Me.Label227)
        Me.GroupBox9.Controls.Add(Me.Label224)
        Me.GroupBox9.Controls.Add(Me.Label223)
        Me.GroupBox9.Controls.Add(Me.Label222)
        Me.GroupBox9.Controls.Add(Me.Label221)
        Me.GroupBox9.Controls.Add(Me.Label217)
        Me.GroupBox9.Controls.Add(Me.Label218)
        Me.GroupBox9.Controls.Add(Me.Label219)
        Me.GroupBox9.Controls.Add(Me.Label220)
        Me.GroupBox9.Controls.Add(Me.Label203)
        Me.GroupBox9.Controls.Add(Me.Label204)
        Me.GroupBox9.Controls.Add(Me.Label215)
        Me.GroupBox9.Controls.Add(Me.Label216)
        Me.GroupBox9.Controls.Add(Me.Label201)
        Me.GroupBox9.Controls.Add(Me.Label202)
        Me.GroupBox9.Controls.Add(Me.Label198)
        Me.GroupBox9.Controls.Add(Me.Label197)
        Me.GroupBox9.Controls.Add(Me.TextBox13)
        Me.GroupBox9.Controls.Add(Me.TextBox14)
        Me.GroupBox9.Controls.Add(Me.TextBox20)
        Me.GroupBox9.Controls.Add(Me.Label205)
        Me.GroupBox9.Controls.Add(Me.Label206)
        Me.GroupBox9.Controls.Add(Me.Label207)
        Me.GroupBox9.Controls.Add(Me.Label208)
        Me.GroupBox9.Controls.Add(Me.ComboBox11)
        Me.GroupBox9.Controls.Add(Me.ComboBox12)
        Me.GroupBox9.Controls.Add(Me.ComboBox4)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.Label209)
        Me.GroupBox9.Controls.Add(Me.TextBox15)
        Me.GroupBox9.Controls.Add(Me.Label210)
        Me.GroupBox9.Controls.Add(Me.TextBox16)
        Me.GroupBox9.Controls.Add(Me.Label211)
        Me.GroupBox9.Controls.Add(Me.ComboBox5)
        Me.GroupBox9.Controls.Add(Me.ComboBox6)
        Me.GroupBox9.Controls.Add(Me.TextBox23)
        Me.GroupBox9.Controls.Add(Me.Label212)
        Me.GroupBox9.Controls.Add(Me.Label213)
        Me.GroupBox9.Controls.Add(Me.Label214)
        Me.GroupBox9.Controls.Add(Me.TextBox25)
        Me.GroupBox9.Controls.Add(Me.TextBox24)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(14, 195)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(311, 152)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Armado superior X"
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(283, 135)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(26, 12)
        Me.Label228.TabIndex = 74
        Me.Label228.Tag = ""
        Me.Label228.Text = "cm2)"
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(242, 135)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(40, 13)
        Me.Label229.TabIndex = 73
        Me.Label229.Tag = ""
        Me.Label229.Text = "0"
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(162, 136)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(74, 12)
        Me.Label227.TabIndex = 72
        Me.Label227.Tag = ""
        Me.Label227.Text = "(Área superior X:"
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(230, 115)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(8, 12)
        Me.Label224.TabIndex = 69
        Me.Label224.Tag = ""
        Me.Label224.Text = "("
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(230, 96)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(8, 12)
        Me.Label223.TabIndex = 68
        Me.Label223.Tag = ""
        Me.Label223.Text = "("
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(230, 77)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(8, 12)
        Me.Label222.TabIndex = 67
        Me.Label222.Tag = ""
        Me.Label222.Text = "("
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(230, 58)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(8, 12)
        Me.Label221.TabIndex = 66
        Me.Label221.Tag = ""
        Me.Label221.Text = "("
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(283, 115)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(26, 12)
        Me.Label217.TabIndex = 65
        Me.Label217.Tag = ""
        Me.Label217.Text = "cm2)"
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(242, 115)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(40, 13)
        Me.Label218.TabIndex = 64
        Me.Label218.Tag = ""
        Me.Label218.Text = "0"
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(283, 96)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(26, 12)
        Me.Label219.TabIndex = 63
        Me.Label219.Tag = ""
        Me.Label219.Text = "cm2)"
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(242, 96)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(40, 13)
        Me.Label220.TabIndex = 62
        Me.Label220.Tag = ""
        Me.Label220.Text = "0"
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(283, 77)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(26, 12)
        Me.Label203.TabIndex = 61
        Me.Label203.Tag = ""
        Me.Label203.Text = "cm2)"
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(242, 77)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(40, 13)
        Me.Label204.TabIndex = 60
        Me.Label204.Tag = ""
        Me.Label204.Text = "0"
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(283, 58)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(26, 12)
        Me.Label215.TabIndex = 59
        Me.Label215.Tag = ""
        Me.Label215.Text = "cm2)"
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(242, 58)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(40, 13)
        Me.Label216.TabIndex = 58
        Me.Label216.Tag = ""
        Me.Label216.Text = "0"
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(283, 39)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(26, 12)
        Me.Label201.TabIndex = 57
        Me.Label201.Tag = ""
        Me.Label201.Text = "cm2)"
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(242, 39)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(40, 13)
        Me.Label202.TabIndex = 56
        Me.Label202.Tag = ""
        Me.Label202.Text = "0"
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(283, 20)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(26, 12)
        Me.Label198.TabIndex = 55
        Me.Label198.Tag = ""
        Me.Label198.Text = "cm2)"
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(242, 20)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(40, 13)
        Me.Label197.TabIndex = 54
        Me.Label197.Tag = ""
        Me.Label197.Text = "0"
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(163, 17)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(42, 18)
        Me.TextBox13.TabIndex = 62
        Me.TextBox13.Text = "15"
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(163, 36)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(42, 18)
        Me.TextBox14.TabIndex = 65
        Me.TextBox14.Text = "15"
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(6, 55)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(42, 18)
        Me.TextBox20.TabIndex = 66
        Me.TextBox20.Text = "0"
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(54, 20)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(24, 12)
        Me.Label205.TabIndex = 28
        Me.Label205.Tag = ""
        Me.Label205.Text = "ø del"
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(54, 39)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(24, 12)
        Me.Label206.TabIndex = 29
        Me.Label206.Tag = ""
        Me.Label206.Text = "ø del"
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(132, 20)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(25, 12)
        Me.Label207.TabIndex = 30
        Me.Label207.Tag = ""
        Me.Label207.Text = "cada"
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(132, 39)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(25, 12)
        Me.Label208.TabIndex = 31
        Me.Label208.Tag = ""
        Me.Label208.Text = "cada"
        Me.ComboBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox11.Location = New System.Drawing.Point(84, 17)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox11.TabIndex = 61
        Me.ComboBox11.Text = "10"
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox12.Location = New System.Drawing.Point(84, 36)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox12.TabIndex = 64
        Me.ComboBox12.Text = "12"
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox4.Location = New System.Drawing.Point(84, 55)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox4.TabIndex = 67
        Me.ComboBox4.Text = "8"
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox3.Location = New System.Drawing.Point(84, 74)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox3.TabIndex = 69
        Me.ComboBox3.Text = "10"
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(54, 58)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(24, 12)
        Me.Label209.TabIndex = 41
        Me.Label209.Tag = ""
        Me.Label209.Text = "ø del"
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(6, 74)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(42, 18)
        Me.TextBox15.TabIndex = 68
        Me.TextBox15.Text = "0"
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(54, 77)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(24, 12)
        Me.Label210.TabIndex = 43
        Me.Label210.Tag = ""
        Me.Label210.Text = "ø del"
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(6, 93)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(42, 18)
        Me.TextBox16.TabIndex = 70
        Me.TextBox16.Text = "0"
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(54, 96)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(24, 12)
        Me.Label211.TabIndex = 45
        Me.Label211.Tag = ""
        Me.Label211.Text = "ø del"
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox5.Location = New System.Drawing.Point(84, 93)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox5.TabIndex = 71
        Me.ComboBox5.Text = "12"
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox6.Location = New System.Drawing.Point(84, 112)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox6.TabIndex = 73
        Me.ComboBox6.Text = "16"
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(6, 112)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(42, 18)
        Me.TextBox23.TabIndex = 72
        Me.TextBox23.Text = "0"
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(54, 115)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(24, 12)
        Me.Label212.TabIndex = 49
        Me.Label212.Tag = ""
        Me.Label212.Text = "ø del"
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(211, 20)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(27, 12)
        Me.Label213.TabIndex = 50
        Me.Label213.Tag = ""
        Me.Label213.Text = "cm   ("
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(211, 39)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(27, 12)
        Me.Label214.TabIndex = 51
        Me.Label214.Tag = ""
        Me.Label214.Text = "cm   ("
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(6, 17)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(42, 18)
        Me.TextBox25.TabIndex = 60
        Me.TextBox25.Text = "0"
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(6, 36)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(42, 18)
        Me.TextBox24.TabIndex = 63
        Me.TextBox24.Text = "1"
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(3, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(58, 13)
        Me.Label194.TabIndex = 17
        Me.Label194.Text = "Cuantías"
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 32000
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.ReshowDelay = 0
        Me.Label74.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label74.Location = New System.Drawing.Point(14, 30)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(82, 17)
        Me.Label74.TabIndex = 131
        Me.Label74.Tag = ""
        Me.Label74.Text = "Punzonamiento"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label74, "Utilice los botones ""Devolver valor"" o ""Cancelar""")
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        Me.AcercaDeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeCalcútilesToolStripMenuItem})
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        Me.AcercaDeCalcútilesToolStripMenuItem.Name = "AcercaDeCalcútilesToolStripMenuItem"
        Me.AcercaDeCalcútilesToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AcercaDeCalcútilesToolStripMenuItem.Text = "Acerca de Calcútiles Ruiz"
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.AcercaDeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(891, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(770, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(254, 12)
        Me.Label181.TabIndex = 118
        Me.Label181.Tag = ""
        Me.Label181.Text = "J«6™²E®9ž0P" & Global.Microsoft.VisualBasic.ChrW(160) & "(–$DºÚ*X‰¹Ù" & Global.Microsoft.VisualBasic.ChrW(32) & "ƒ¬ÌþM}´á2b’Êê)" & _
            "wØZÂPpÀH¶D"
        Me.Label181.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 727)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label74)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CPmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcútiles Ruiz v 1.10 (c) 2007-2008  Pedro Ruiz"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.P_Dib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
