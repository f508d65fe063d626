Option Explicit On

Partial Public Class CPmain
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPmain))
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(37, 505)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(167, 12)
        Me.Label122.TabIndex = 90
        Me.Label122.Tag = ""
        Me.Label122.Text = "√ fctm^2 - fctm * (σxd + σyd) + σxd * σyd"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(1, 510)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(42, 12)
        Me.Label121.TabIndex = 89
        Me.Label121.Tag = ""
        Me.Label121.Text = "Cotg θe="
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(174, 455)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(23, 12)
        Me.Label120.TabIndex = 88
        Me.Label120.Tag = ""
        Me.Label120.Text = "cm2"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(128, 455)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(40, 13)
        Me.Label119.TabIndex = 87
        Me.Label119.Tag = ""
        Me.Label119.Text = "0"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(6, 455)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(110, 12)
        Me.Label118.TabIndex = 86
        Me.Label118.Tag = ""
        Me.Label118.Text = "Área por perímetro Asw ="
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(5, 388)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(117, 12)
        Me.Label69.TabIndex = 82
        Me.Label69.Tag = ""
        Me.Label69.Text = "Ancho total para Asy = bx ="
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 374)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(117, 12)
        Me.Label67.TabIndex = 81
        Me.Label67.Tag = ""
        Me.Label67.Text = "Ancho total para Asx = by ="
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(128, 388)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 80
        Me.Label46.Tag = ""
        Me.Label46.Text = "0"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(174, 374)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(13, 12)
        Me.Label73.TabIndex = 79
        Me.Label73.Tag = ""
        Me.Label73.Text = "m"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(128, 374)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 13)
        Me.Label45.TabIndex = 77
        Me.Label45.Tag = ""
        Me.Label45.Text = "0"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(174, 388)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(13, 12)
        Me.Label68.TabIndex = 73
        Me.Label68.Tag = ""
        Me.Label68.Text = "m"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(174, 228)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 12)
        Me.Label65.TabIndex = 69
        Me.Label65.Tag = ""
        Me.Label65.Text = "m"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(128, 228)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 13)
        Me.Label53.TabIndex = 68
        Me.Label53.Tag = ""
        Me.Label53.Text = "0"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(48, 199)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 13)
        Me.Label64.TabIndex = 67
        Me.Label64.Tag = ""
        Me.Label64.Text = "0.3"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(128, 208)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 13)
        Me.Label60.TabIndex = 65
        Me.Label60.Tag = ""
        Me.Label60.Text = "0"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(128, 192)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 13)
        Me.Label59.TabIndex = 64
        Me.Label59.Tag = ""
        Me.Label59.Text = "0"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(174, 209)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 12)
        Me.Label61.TabIndex = 63
        Me.Label61.Tag = ""
        Me.Label61.Text = "m"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(174, 192)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 12)
        Me.Label62.TabIndex = 62
        Me.Label62.Tag = ""
        Me.Label62.Text = "m"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(105, 208)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 12)
        Me.Label58.TabIndex = 59
        Me.Label58.Tag = ""
        Me.Label58.Text = "h'="
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(105, 192)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 58
        Me.Label57.Tag = ""
        Me.Label57.Text = "b'="
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(6, 175)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(114, 12)
        Me.Label56.TabIndex = 57
        Me.Label56.Tag = ""
        Me.Label56.Text = "Perímetro a 2d (EHE 46.1):"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(128, 137)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 53
        Me.Label52.Tag = ""
        Me.Label52.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(14, 199)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 12)
        Me.Label37.TabIndex = 40
        Me.Label37.Tag = ""
        Me.Label37.Text = "3 * d="
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(174, 107)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(13, 12)
        Me.Label49.TabIndex = 52
        Me.Label49.Tag = ""
        Me.Label49.Text = "m"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1, 228)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(115, 12)
        Me.Label36.TabIndex = 39
        Me.Label36.Tag = ""
        Me.Label36.Text = "u1 = 2 * [(π * 2 * d) + b + h] ="
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(128, 107)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 13)
        Me.Label48.TabIndex = 51
        Me.Label48.Tag = ""
        Me.Label48.Text = "0"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(128, 121)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 15)
        Me.Label35.TabIndex = 38
        Me.Label35.Tag = ""
        Me.Label35.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(105, 121)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 37
        Me.Label34.Tag = ""
        Me.Label34.Text = "β ="
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(65, 150)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 12)
        Me.Label32.TabIndex = 36
        Me.Label32.Tag = ""
        Me.Label32.Text = "d (en mm)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(70, 136)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 12)
        Me.Label30.TabIndex = 35
        Me.Label30.Tag = ""
        Me.Label30.Text = "200"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(63, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 34
        Me.Label19.Tag = ""
        Me.Label19.Text = "______"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(174, 71)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 12)
        Me.Label43.TabIndex = 46
        Me.Label43.Tag = ""
        Me.Label43.Text = "MPa"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 12)
        Me.Label7.TabIndex = 32
        Me.Label7.Tag = ""
        Me.Label7.Text = "ξ = 1 +"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(128, 71)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 13)
        Me.Label42.TabIndex = 45
        Me.Label42.Tag = ""
        Me.Label42.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 12)
        Me.Label4.TabIndex = 31
        Me.Label4.Tag = ""
        Me.Label4.Text = "Canto útil: d = c - r - ø ="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(226, 12)
        Me.Label3.TabIndex = 30
        Me.Label3.Tag = ""
        Me.Label3.Text = "Ancho para cuantías perímetro crítico (3d a cada lado):"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(174, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 12)
        Me.Label40.TabIndex = 43
        Me.Label40.Tag = ""
        Me.Label40.Text = "MPa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 12)
        Me.Label2.TabIndex = 29
        Me.Label2.Tag = ""
        Me.Label2.Text = "fyαd = fyαk/γs ="
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(128, 33)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 42
        Me.Label39.Tag = ""
        Me.Label39.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(61, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 28
        Me.Label1.Tag = ""
        Me.Label1.Text = "fcd = fck/γc ="
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(67, 137)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 13)
        Me.Label51.TabIndex = 41
        Me.Label51.Tag = ""
        Me.Label51.Text = "_____    ="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(46, 133)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 36)
        Me.Label18.TabIndex = 33
        Me.Label18.Tag = ""
        Me.Label18.Text = "√"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(88, 189)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 29)
        Me.Label63.TabIndex = 66
        Me.Label63.Tag = ""
        Me.Label63.Text = "{"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(55, 594)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(60, 12)
        Me.Label125.TabIndex = 104
        Me.Label125.Tag = ""
        Me.Label125.Text = "2 * cotg θe - 1"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(104, 273)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(10, 12)
        Me.Label161.TabIndex = 113
        Me.Label161.Tag = ""
        Me.Label161.Text = "_"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(21, 283)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(100, 12)
        Me.Label152.TabIndex = 109
        Me.Label152.Tag = ""
        Me.Label152.Text = " unef = 2b + 2h + 4l*√2 ="
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label191)
        Me.GroupBox4.Controls.Add(Me.Label190)
        Me.GroupBox4.Controls.Add(Me.Label189)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.P_tb10)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 356)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(313, 44)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Carga transmitida al pilar"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(290, 22)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(17, 12)
        Me.Label191.TabIndex = 101
        Me.Label191.Tag = ""
        Me.Label191.Text = "kN"
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(244, 22)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(40, 13)
        Me.Label190.TabIndex = 100
        Me.Label190.Tag = ""
        Me.Label190.Text = "0"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(240, 9)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(57, 12)
        Me.Label189.TabIndex = 31
        Me.Label189.Tag = ""
        Me.Label189.Text = "Cumple con:"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(187, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(47, 20)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.Button3, "Calculador de cargas en desarrollo.")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(164, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 27
        Me.Label31.Tag = ""
        Me.Label31.Text = "kN"
        '
        'P_tb10
        '
        Me.P_tb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb10.Location = New System.Drawing.Point(116, 19)
        Me.P_tb10.Name = "P_tb10"
        Me.P_tb10.Size = New System.Drawing.Size(42, 18)
        Me.P_tb10.TabIndex = 24
        Me.P_tb10.Text = "700"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(20, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 12)
        Me.Label33.TabIndex = 23
        Me.Label33.Tag = ""
        Me.Label33.Text = "Carga vertical (Fsd):"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.p_cb3)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.P_tb04)
        Me.GroupBox2.Controls.Add(Me.P_tb03)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.p_ln04)
        Me.GroupBox2.Controls.Add(Me.p_ln03)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.P_tb05)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.P_tb06)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.P_tb07)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.p_cb4)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 161)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Geometría"
        '
        'p_cb3
        '
        Me.p_cb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_cb3.FormattingEnabled = True
        Me.p_cb3.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.p_cb3.Location = New System.Drawing.Point(116, 47)
        Me.p_cb3.Name = "p_cb3"
        Me.p_cb3.Size = New System.Drawing.Size(42, 20)
        Me.p_cb3.TabIndex = 14
        Me.p_cb3.Text = "12"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(164, 50)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 12)
        Me.Label25.TabIndex = 35
        Me.Label25.Tag = ""
        Me.Label25.Text = "mm"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(164, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 12)
        Me.Label24.TabIndex = 33
        Me.Label24.Tag = ""
        Me.Label24.Text = "mm"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(164, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 12)
        Me.Label23.TabIndex = 32
        Me.Label23.Tag = ""
        Me.Label23.Text = "m"
        '
        'P_tb04
        '
        Me.P_tb04.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb04.Location = New System.Drawing.Point(116, 30)
        Me.P_tb04.Name = "P_tb04"
        Me.P_tb04.Size = New System.Drawing.Size(42, 18)
        Me.P_tb04.TabIndex = 13
        Me.P_tb04.Text = "45"
        '
        'P_tb03
        '
        Me.P_tb03.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb03.Location = New System.Drawing.Point(116, 13)
        Me.P_tb03.Name = "P_tb03"
        Me.P_tb03.Size = New System.Drawing.Size(42, 18)
        Me.P_tb03.TabIndex = 12
        Me.P_tb03.Text = "0.30"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(19, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 12)
        Me.Label22.TabIndex = 29
        Me.Label22.Tag = ""
        Me.Label22.Text = "Máximo ø a tracción:"
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(37, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 12)
        Me.Label21.TabIndex = 28
        Me.Label21.Tag = ""
        Me.Label21.Text = "Recubrimiento r:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(70, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 12)
        Me.Label20.TabIndex = 27
        Me.Label20.Tag = ""
        Me.Label20.Text = "Canto c:"
        '
        'p_ln04
        '
        Me.p_ln04.AutoSize = True
        Me.p_ln04.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_ln04.Location = New System.Drawing.Point(6, 16)
        Me.p_ln04.Name = "p_ln04"
        Me.p_ln04.Size = New System.Drawing.Size(47, 12)
        Me.p_ln04.TabIndex = 26
        Me.p_ln04.Tag = ""
        Me.p_ln04.Text = "Forjado:"
        '
        'p_ln03
        '
        Me.p_ln03.AutoSize = True
        Me.p_ln03.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_ln03.Location = New System.Drawing.Point(6, 86)
        Me.p_ln03.Name = "p_ln03"
        Me.p_ln03.Size = New System.Drawing.Size(32, 12)
        Me.p_ln03.TabIndex = 25
        Me.p_ln03.Tag = ""
        Me.p_ln03.Text = "Pilar:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(164, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 12)
        Me.Label17.TabIndex = 24
        Me.Label17.Tag = ""
        Me.Label17.Text = "%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(67, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 12)
        Me.Label10.TabIndex = 13
        Me.Label10.Tag = ""
        Me.Label10.Text = "Posición:"
        '
        'P_tb05
        '
        Me.P_tb05.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb05.Location = New System.Drawing.Point(116, 66)
        Me.P_tb05.Name = "P_tb05"
        Me.P_tb05.Size = New System.Drawing.Size(42, 18)
        Me.P_tb05.TabIndex = 15
        Me.P_tb05.Text = "100"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(68, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 12)
        Me.Label11.TabIndex = 14
        Me.Label11.Tag = ""
        Me.Label11.Text = "Ancho b:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 12)
        Me.Label16.TabIndex = 22
        Me.Label16.Tag = ""
        Me.Label16.Text = "Reducción por huecos:"
        Me.ToolTip1.SetToolTip(Me.Label16, "El perímetro crítico se puede reducir en este porcentaje por proximidad de hueco" & _
                "s al pilar.")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label12.Location = New System.Drawing.Point(70, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 12)
        Me.Label12.TabIndex = 15
        Me.Label12.Tag = ""
        Me.Label12.Text = "Canto h:"
        '
        'P_tb06
        '
        Me.P_tb06.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb06.Location = New System.Drawing.Point(116, 102)
        Me.P_tb06.Name = "P_tb06"
        Me.P_tb06.Size = New System.Drawing.Size(42, 18)
        Me.P_tb06.TabIndex = 17
        Me.P_tb06.Text = "0.30"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(164, 122)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 12)
        Me.Label15.TabIndex = 21
        Me.Label15.Tag = ""
        Me.Label15.Text = "m"
        '
        'P_tb07
        '
        Me.P_tb07.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb07.Location = New System.Drawing.Point(116, 119)
        Me.P_tb07.Name = "P_tb07"
        Me.P_tb07.Size = New System.Drawing.Size(42, 18)
        Me.P_tb07.TabIndex = 18
        Me.P_tb07.Text = "0.30"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(70, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 12)
        Me.Label13.TabIndex = 16
        Me.Label13.Tag = ""
        Me.Label13.Text = "*(Canto h paralelo a fachada)"
        '
        'p_cb4
        '
        Me.p_cb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_cb4.FormattingEnabled = True
        Me.p_cb4.Items.AddRange(New Object() {"Sin momento", "Interior", "En fachada", "En esquina"})
        Me.p_cb4.Location = New System.Drawing.Point(116, 83)
        Me.p_cb4.Name = "p_cb4"
        Me.p_cb4.Size = New System.Drawing.Size(85, 20)
        Me.p_cb4.TabIndex = 16
        Me.p_cb4.Text = "Interior"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(164, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 12)
        Me.Label14.TabIndex = 20
        Me.Label14.Tag = ""
        Me.Label14.Text = "m"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.p_ln02)
        Me.GroupBox1.Controls.Add(Me.p_ln01)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.P_tb01)
        Me.GroupBox1.Controls.Add(Me.p_cb2)
        Me.GroupBox1.Controls.Add(Me.p_cb1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.P_tb02)
        Me.GroupBox1.Controls.Add(Me.p_l03)
        Me.GroupBox1.Controls.Add(Me.p_l02)
        Me.GroupBox1.Controls.Add(Me.p_l01)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(313, 90)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Materiales"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Help
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(189, 67)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox2.TabIndex = 9
        Me.CheckBox2.Text = "Limitar fyαd a 400 MPa"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Recomendación en comentario de EHE 40.2 para controlar la fisuración en situacion" & _
                "es de servicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se pod" & _
                "ría desactivar si sólo interesa analizar el estado límite último.")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'p_ln02
        '
        Me.p_ln02.AutoSize = True
        Me.p_ln02.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_ln02.Location = New System.Drawing.Point(6, 52)
        Me.p_ln02.Name = "p_ln02"
        Me.p_ln02.Size = New System.Drawing.Size(39, 12)
        Me.p_ln02.TabIndex = 3
        Me.p_ln02.Tag = ""
        Me.p_ln02.Text = "Acero:"
        '
        'p_ln01
        '
        Me.p_ln01.AutoSize = True
        Me.p_ln01.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_ln01.Location = New System.Drawing.Point(6, 16)
        Me.p_ln01.Name = "p_ln01"
        Me.p_ln01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p_ln01.Size = New System.Drawing.Size(57, 12)
        Me.p_ln01.TabIndex = 0
        Me.p_ln01.Tag = ""
        Me.p_ln01.Text = "Hormigón:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(164, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 12)
        Me.Label8.TabIndex = 11
        Me.Label8.Tag = ""
        Me.Label8.Text = "MPa"
        '
        'P_tb01
        '
        Me.P_tb01.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb01.Location = New System.Drawing.Point(116, 32)
        Me.P_tb01.Name = "P_tb01"
        Me.P_tb01.Size = New System.Drawing.Size(42, 18)
        Me.P_tb01.TabIndex = 6
        Me.P_tb01.Text = "1.5"
        '
        'p_cb2
        '
        Me.p_cb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_cb2.FormattingEnabled = True
        Me.p_cb2.Items.AddRange(New Object() {"400", "500"})
        Me.p_cb2.Location = New System.Drawing.Point(116, 49)
        Me.p_cb2.Name = "p_cb2"
        Me.p_cb2.Size = New System.Drawing.Size(42, 20)
        Me.p_cb2.TabIndex = 7
        Me.p_cb2.Text = "500"
        '
        'p_cb1
        '
        Me.p_cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_cb1.FormattingEnabled = True
        Me.p_cb1.Items.AddRange(New Object() {"25", "30", "35", "40"})
        Me.p_cb1.Location = New System.Drawing.Point(116, 13)
        Me.p_cb1.Name = "p_cb1"
        Me.p_cb1.Size = New System.Drawing.Size(42, 20)
        Me.p_cb1.Sorted = True
        Me.p_cb1.TabIndex = 5
        Me.p_cb1.Text = "30"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(89, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Tag = ""
        Me.Label6.Text = "γs:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(84, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Tag = ""
        Me.Label5.Text = "fyαk:"
        '
        'P_tb02
        '
        Me.P_tb02.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb02.Location = New System.Drawing.Point(116, 68)
        Me.P_tb02.Name = "P_tb02"
        Me.P_tb02.Size = New System.Drawing.Size(42, 18)
        Me.P_tb02.TabIndex = 8
        Me.P_tb02.Text = "1.15"
        '
        'p_l03
        '
        Me.p_l03.AutoSize = True
        Me.p_l03.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_l03.Location = New System.Drawing.Point(91, 35)
        Me.p_l03.Name = "p_l03"
        Me.p_l03.Size = New System.Drawing.Size(19, 12)
        Me.p_l03.TabIndex = 2
        Me.p_l03.Tag = ""
        Me.p_l03.Text = "γc:"
        '
        'p_l02
        '
        Me.p_l02.AutoSize = True
        Me.p_l02.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_l02.Location = New System.Drawing.Point(164, 16)
        Me.p_l02.Name = "p_l02"
        Me.p_l02.Size = New System.Drawing.Size(25, 12)
        Me.p_l02.TabIndex = 0
        Me.p_l02.Tag = ""
        Me.p_l02.Text = "MPa"
        '
        'p_l01
        '
        Me.p_l01.AutoSize = True
        Me.p_l01.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_l01.Location = New System.Drawing.Point(89, 16)
        Me.p_l01.Name = "p_l01"
        Me.p_l01.Size = New System.Drawing.Size(21, 12)
        Me.p_l01.TabIndex = 1
        Me.p_l01.Tag = ""
        Me.p_l01.Text = "fck:"
        '
        'P_Dib
        '
        Me.P_Dib.BackColor = System.Drawing.Color.White
        Me.P_Dib.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Dib.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.P_Dib.Location = New System.Drawing.Point(565, 485)
        Me.P_Dib.Name = "P_Dib"
        Me.P_Dib.Size = New System.Drawing.Size(283, 169)
        Me.P_Dib.TabIndex = 4
        Me.P_Dib.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"200", "190", "180", "170", "160", "150", "140", "130", "120", "110", "100", "90", "80", "70", "60", "50", "45", "40", "35", "30", "25", "20", "15", "10", "8", "6", "5", "4", "3", "2", "1"})
        Me.ComboBox2.Location = New System.Drawing.Point(667, 490)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox2.TabIndex = 100
        Me.ComboBox2.TabStop = False
        Me.ComboBox2.Text = "50"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.Label194)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(860, 664)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cuantías"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox14)
        Me.GroupBox8.Controls.Add(Me.GroupBox13)
        Me.GroupBox8.Controls.Add(Me.GroupBox11)
        Me.GroupBox8.Controls.Add(Me.GroupBox10)
        Me.GroupBox8.Controls.Add(Me.GroupBox12)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(107, 72)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(658, 519)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Calculador de cuantías"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label72)
        Me.GroupBox14.Controls.Add(Me.Label71)
        Me.GroupBox14.Controls.Add(Me.Button7)
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.Button5)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Controls.Add(Me.Label349)
        Me.GroupBox14.Controls.Add(Me.Label355)
        Me.GroupBox14.Controls.Add(Me.Label343)
        Me.GroupBox14.Controls.Add(Me.Label348)
        Me.GroupBox14.Controls.Add(Me.Label344)
        Me.GroupBox14.Controls.Add(Me.Label346)
        Me.GroupBox14.Controls.Add(Me.Label347)
        Me.GroupBox14.Controls.Add(Me.Label345)
        Me.GroupBox14.Controls.Add(Me.Label350)
        Me.GroupBox14.Controls.Add(Me.Label352)
        Me.GroupBox14.Controls.Add(Me.Label357)
        Me.GroupBox14.Controls.Add(Me.Label360)
        Me.GroupBox14.Controls.Add(Me.Label362)
        Me.GroupBox14.Controls.Add(Me.Label342)
        Me.GroupBox14.Controls.Add(Me.Label341)
        Me.GroupBox14.Controls.Add(Me.Label319)
        Me.GroupBox14.Controls.Add(Me.Label330)
        Me.GroupBox14.Controls.Add(Me.Label333)
        Me.GroupBox14.Controls.Add(Me.Label334)
        Me.GroupBox14.Controls.Add(Me.Label335)
        Me.GroupBox14.Controls.Add(Me.Label336)
        Me.GroupBox14.Controls.Add(Me.Label337)
        Me.GroupBox14.Controls.Add(Me.Label338)
        Me.GroupBox14.Controls.Add(Me.Label339)
        Me.GroupBox14.Controls.Add(Me.Label340)
        Me.GroupBox14.Controls.Add(Me.Label225)
        Me.GroupBox14.Controls.Add(Me.Label226)
        Me.GroupBox14.Controls.Add(Me.Label230)
        Me.GroupBox14.Controls.Add(Me.Label234)
        Me.GroupBox14.Controls.Add(Me.Label235)
        Me.GroupBox14.Controls.Add(Me.Label267)
        Me.GroupBox14.Controls.Add(Me.Label268)
        Me.GroupBox14.Controls.Add(Me.Label300)
        Me.GroupBox14.Controls.Add(Me.Label301)
        Me.GroupBox14.Controls.Add(Me.Label318)
    End Sub

End Class
