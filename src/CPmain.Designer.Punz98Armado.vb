Partial Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPunz98Armado()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPmain))
        Me.pl19.Name = "pl19"
        Me.pl19.Size = New System.Drawing.Size(40, 12)
        Me.pl19.TabIndex = 15
        Me.pl19.Tag = ""
        Me.pl19.Text = "Canto h:"
        '
        'px05
        '
        Me.px05.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px05.Location = New System.Drawing.Point(116, 102)
        Me.px05.Name = "px05"
        Me.px05.Size = New System.Drawing.Size(42, 18)
        Me.px05.TabIndex = 14
        Me.px05.Text = "0,30"
        '
        'pl26
        '
        Me.pl26.AutoSize = True
        Me.pl26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl26.Location = New System.Drawing.Point(164, 122)
        Me.pl26.Name = "pl26"
        Me.pl26.Size = New System.Drawing.Size(13, 12)
        Me.pl26.TabIndex = 21
        Me.pl26.Tag = ""
        Me.pl26.Text = "m"
        '
        'px06
        '
        Me.px06.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px06.Location = New System.Drawing.Point(116, 119)
        Me.px06.Name = "px06"
        Me.px06.Size = New System.Drawing.Size(42, 18)
        Me.px06.TabIndex = 16
        Me.px06.Text = "0,30"
        '
        'pl20
        '
        Me.pl20.AutoSize = True
        Me.pl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl20.Location = New System.Drawing.Point(183, 123)
        Me.pl20.Name = "pl20"
        Me.pl20.Size = New System.Drawing.Size(123, 12)
        Me.pl20.TabIndex = 16
        Me.pl20.Tag = ""
        Me.pl20.Text = "*(Canto h paralelo a fachada)"
        '
        'pl25
        '
        Me.pl25.AutoSize = True
        Me.pl25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl25.Location = New System.Drawing.Point(164, 105)
        Me.pl25.Name = "pl25"
        Me.pl25.Size = New System.Drawing.Size(13, 12)
        Me.pl25.TabIndex = 20
        Me.pl25.Tag = ""
        Me.pl25.Text = "m"
        '
        'pg00
        '
        Me.pg00.Controls.Add(Me.pc03)
        Me.pg00.Controls.Add(Me.pc02)
        Me.pg00.Controls.Add(Me.ph00)
        Me.pg00.Controls.Add(Me.pl04)
        Me.pg00.Controls.Add(Me.pl03)
        Me.pg00.Controls.Add(Me.pl10)
        Me.pg00.Controls.Add(Me.px00)
        Me.pg00.Controls.Add(Me.pl08)
        Me.pg00.Controls.Add(Me.pl07)
        Me.pg00.Controls.Add(Me.px01)
        Me.pg00.Controls.Add(Me.pl06)
        Me.pg00.Controls.Add(Me.pl09)
        Me.pg00.Controls.Add(Me.pl05)
        Me.pg00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pg00.Location = New System.Drawing.Point(6, 41)
        Me.pg00.Name = "pg00"
        Me.pg00.Size = New System.Drawing.Size(313, 90)
        Me.pg00.TabIndex = 106
        Me.pg00.TabStop = False
        Me.pg00.Text = "Materiales"
        '
        'pc03
        '
        Me.pc03.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc03.FormattingEnabled = True
        Me.pc03.Items.AddRange(New Object() {"400", "500"})
        Me.pc03.Location = New System.Drawing.Point(116, 49)
        Me.pc03.Name = "pc03"
        Me.pc03.Size = New System.Drawing.Size(42, 20)
        Me.pc03.Sorted = True
        Me.pc03.TabIndex = 7
        Me.pc03.Text = "500"
        '
        'pc02
        '
        Me.pc02.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc02.FormattingEnabled = True
        Me.pc02.Items.AddRange(New Object() {"25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90"})
        Me.pc02.Location = New System.Drawing.Point(116, 13)
        Me.pc02.Name = "pc02"
        Me.pc02.Size = New System.Drawing.Size(42, 20)
        Me.pc02.Sorted = True
        Me.pc02.TabIndex = 4
        Me.pc02.Text = "30"
        '
        'ph00
        '
        Me.ph00.AutoSize = True
        Me.ph00.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ph00.Cursor = System.Windows.Forms.Cursors.Default
        Me.ph00.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ph00.Location = New System.Drawing.Point(213, 31)
        Me.ph00.Name = "ph00"
        Me.ph00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ph00.Size = New System.Drawing.Size(94, 16)
        Me.ph00.TabIndex = 6
        Me.ph00.Text = "Control reducido:"
        Me.ph00.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ph00.UseVisualStyleBackColor = True
        '
        'pl04
        '
        Me.pl04.AutoSize = True
        Me.pl04.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl04.Location = New System.Drawing.Point(6, 52)
        Me.pl04.Name = "pl04"
        Me.pl04.Size = New System.Drawing.Size(39, 12)
        Me.pl04.TabIndex = 16
        Me.pl04.Tag = ""
        Me.pl04.Text = "Acero:"
        '
        'pl03
        '
        Me.pl03.AutoSize = True
        Me.pl03.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl03.Location = New System.Drawing.Point(6, 16)
        Me.pl03.Name = "pl03"
        Me.pl03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pl03.Size = New System.Drawing.Size(57, 12)
        Me.pl03.TabIndex = 12
        Me.pl03.Tag = ""
        Me.pl03.Text = "Hormigón:"
        '
        'pl10
        '
        Me.pl10.AutoSize = True
        Me.pl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl10.Location = New System.Drawing.Point(164, 52)
        Me.pl10.Name = "pl10"
        Me.pl10.Size = New System.Drawing.Size(25, 12)
        Me.pl10.TabIndex = 24
        Me.pl10.Tag = ""
        Me.pl10.Text = "MPa"
        '
        'px00
        '
        Me.px00.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px00.Location = New System.Drawing.Point(116, 32)
        Me.px00.Name = "px00"
        Me.px00.Size = New System.Drawing.Size(42, 18)
        Me.px00.TabIndex = 5
        Me.px00.Text = "1,5"
        '
        'pl08
        '
        Me.pl08.AutoSize = True
        Me.pl08.Location = New System.Drawing.Point(89, 70)
        Me.pl08.Name = "pl08"
        Me.pl08.Size = New System.Drawing.Size(21, 13)
        Me.pl08.TabIndex = 18
        Me.pl08.Tag = ""
        Me.pl08.Text = "γs:"
        '
        'pl07
        '
        Me.pl07.AutoSize = True
        Me.pl07.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl07.Location = New System.Drawing.Point(84, 52)
        Me.pl07.Name = "pl07"
        Me.pl07.Size = New System.Drawing.Size(26, 12)
        Me.pl07.TabIndex = 17
        Me.pl07.Tag = ""
        Me.pl07.Text = "fyαk:"
        '
        'px01
        '
        Me.px01.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px01.Location = New System.Drawing.Point(116, 68)
        Me.px01.Name = "px01"
        Me.px01.Size = New System.Drawing.Size(42, 18)
        Me.px01.TabIndex = 8
        Me.px01.Text = "1,15"
        '
        'pl06
        '
        Me.pl06.AutoSize = True
        Me.pl06.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl06.Location = New System.Drawing.Point(91, 35)
        Me.pl06.Name = "pl06"
        Me.pl06.Size = New System.Drawing.Size(19, 12)
        Me.pl06.TabIndex = 15
        Me.pl06.Tag = ""
        Me.pl06.Text = "γc:"
        Me.pl06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pl09
        '
        Me.pl09.AutoSize = True
        Me.pl09.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl09.Location = New System.Drawing.Point(164, 16)
        Me.pl09.Name = "pl09"
        Me.pl09.Size = New System.Drawing.Size(25, 12)
        Me.pl09.TabIndex = 13
        Me.pl09.Tag = ""
        Me.pl09.Text = "MPa"
        '
        'pl05
        '
        Me.pl05.AutoSize = True
        Me.pl05.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl05.Location = New System.Drawing.Point(89, 16)
        Me.pl05.Name = "pl05"
        Me.pl05.Size = New System.Drawing.Size(21, 12)
        Me.pl05.TabIndex = 14
        Me.pl05.Tag = ""
        Me.pl05.Text = "fck:"
        Me.pl05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pp00
        '
        Me.pp00.BackColor = System.Drawing.Color.White
        Me.pp00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pp00.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.pp00.Location = New System.Drawing.Point(565, 417)
        Me.pp00.Name = "pp00"
        Me.pp00.Size = New System.Drawing.Size(283, 226)
        Me.pp00.TabIndex = 102
        Me.pp00.TabStop = False
        '
        'pc07
        '
        Me.pc07.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc07.FormattingEnabled = True
        Me.pc07.Items.AddRange(New Object() {"200", "190", "180", "170", "160", "150", "140", "130", "120", "110", "100", "90", "80", "70", "60", "50", "45", "40", "35", "30", "25", "20", "15", "10", "8", "6", "5", "4", "3", "2", "1"})
        Me.pc07.Location = New System.Drawing.Point(619, 469)
        Me.pc07.Name = "pc07"
        Me.pc07.Size = New System.Drawing.Size(42, 20)
        Me.pc07.TabIndex = 114
        Me.pc07.TabStop = False
        Me.pc07.Text = "50"
        '
        'px20
        '
        Me.px20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px20.Location = New System.Drawing.Point(619, 495)
        Me.px20.Name = "px20"
        Me.px20.Size = New System.Drawing.Size(42, 18)
        Me.px20.TabIndex = 108
        Me.px20.TabStop = False
        Me.px20.Text = "130"
        '
        'px21
        '
        Me.px21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px21.Location = New System.Drawing.Point(619, 519)
        Me.px21.Name = "px21"
        Me.px21.Size = New System.Drawing.Size(42, 18)
        Me.px21.TabIndex = 118
        Me.px21.TabStop = False
        Me.px21.Text = "110"
        '
        'Punz98
        '
        Me.Punz98.Controls.Add(Me.p2c2)
        Me.Punz98.Controls.Add(Me.p2c1)
        Me.Punz98.Controls.Add(Me.GroupBox3)
        Me.Punz98.Controls.Add(Me.Label182)
        Me.Punz98.Controls.Add(Me.Label180)
        Me.Punz98.Controls.Add(Me.Label9)
        Me.Punz98.Controls.Add(Me.GroupBox7)
        Me.Punz98.Controls.Add(Me.GroupBox6)
        Me.Punz98.Controls.Add(Me.GroupBox5)
        Me.Punz98.Controls.Add(Me.GroupBox4)
        Me.Punz98.Controls.Add(Me.GroupBox2)
        Me.Punz98.Controls.Add(Me.GroupBox1)
        Me.Punz98.Controls.Add(Me.P2_Dib)
        Me.Punz98.Controls.Add(Me.ComboBox2)
        Me.Punz98.Controls.Add(Me.TextBox12)
        Me.Punz98.Controls.Add(Me.TextBox11)
        Me.Punz98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Punz98.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Punz98.Location = New System.Drawing.Point(4, 22)
        Me.Punz98.Name = "Punz98"
        Me.Punz98.Padding = New System.Windows.Forms.Padding(3)
        Me.Punz98.Size = New System.Drawing.Size(860, 659)
        Me.Punz98.TabIndex = 0
        Me.Punz98.Text = "Punzonamiento EHE-98"
        Me.Punz98.UseVisualStyleBackColor = True
        '
        'p2c2
        '
        Me.p2c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2c2.FormattingEnabled = True
        Me.p2c2.Location = New System.Drawing.Point(391, 21)
        Me.p2c2.Name = "p2c2"
        Me.p2c2.Size = New System.Drawing.Size(457, 21)
        Me.p2c2.Sorted = True
        Me.p2c2.TabIndex = 3
        '
        'p2c1
        '
        Me.p2c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2c1.FormattingEnabled = True
        Me.p2c1.Location = New System.Drawing.Point(78, 21)
        Me.p2c1.Name = "p2c1"
        Me.p2c1.Size = New System.Drawing.Size(241, 21)
        Me.p2c1.Sorted = True
        Me.p2c1.TabIndex = 2
        Me.p2c1.Text = "Ejemplo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.P_tb08)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 299)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(313, 51)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Armado de tracción en forjado"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(185, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 20)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.Button2, "Calculador de cuantías: únicamente se considera el armado superior.")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(99, 12)
        Me.Label27.TabIndex = 24
        Me.Label27.Tag = ""
        Me.Label27.Text = "Cuantía en tracción ρ1:"
        Me.ToolTip1.SetToolTip(Me.Label27, "Introducir únicamente la cuantía anclada de tracción en ambas direcciones, en los" & _
        " ámbitos by y bx.")
        '
        'P_tb08
        '
        Me.P_tb08.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_tb08.Location = New System.Drawing.Point(114, 18)
        Me.P_tb08.Name = "P_tb08"
        Me.P_tb08.Size = New System.Drawing.Size(42, 18)
        Me.P_tb08.TabIndex = 22
        Me.P_tb08.Text = "3,1280"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(162, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 12)
        Me.Label28.TabIndex = 27
        Me.Label28.Tag = ""
        Me.Label28.Text = "‰"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(6, 5)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(345, 13)
        Me.Label182.TabIndex = 16
        Me.Label182.Text = "Cálculo y armado de punzonamiento según EHE-98 (art. 46)"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(325, 24)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(63, 13)
        Me.Label180.TabIndex = 15
        Me.Label180.Text = "Elemento:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Proyecto:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label154)
        Me.GroupBox7.Controls.Add(Me.Label155)
        Me.GroupBox7.Controls.Add(Me.Label156)
        Me.GroupBox7.Controls.Add(Me.Label157)
        Me.GroupBox7.Controls.Add(Me.TextBox10)
        Me.GroupBox7.Controls.Add(Me.Label142)
        Me.GroupBox7.Controls.Add(Me.Label143)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.Label135)
        Me.GroupBox7.Controls.Add(Me.TextBox8)
        Me.GroupBox7.Controls.Add(Me.Label117)
        Me.GroupBox7.Controls.Add(Me.Label116)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Label115)
        Me.GroupBox7.Controls.Add(Me.Label114)
        Me.GroupBox7.Controls.Add(Me.Label113)
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.TextBox1)
        Me.GroupBox7.Controls.Add(Me.Label111)
        Me.GroupBox7.Controls.Add(Me.Label110)
        Me.GroupBox7.Controls.Add(Me.Label109)
        Me.GroupBox7.Controls.Add(Me.Label107)
        Me.GroupBox7.Controls.Add(Me.Label106)
        Me.GroupBox7.Controls.Add(Me.TextBox5)
        Me.GroupBox7.Controls.Add(Me.Label105)
        Me.GroupBox7.Controls.Add(Me.Label104)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Controls.Add(Me.Label103)
        Me.GroupBox7.Controls.Add(Me.Label101)
        Me.GroupBox7.Controls.Add(Me.Label102)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.CheckBox1)
        Me.GroupBox7.Controls.Add(Me.Label108)
        Me.GroupBox7.Controls.Add(Me.Label192)
        Me.GroupBox7.Controls.Add(Me.Label193)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 406)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(313, 248)
        Me.GroupBox7.TabIndex = 50
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Armado de punzonamiento"
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(245, 58)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(40, 13)
        Me.Label154.TabIndex = 99
        Me.Label154.Tag = ""
        Me.Label154.Text = "0"
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(246, 75)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(40, 13)
        Me.Label155.TabIndex = 98
        Me.Label155.Tag = ""
        Me.Label155.Text = "0"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(164, 75)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(18, 12)
        Me.Label156.TabIndex = 97
        Me.Label156.Tag = ""
        Me.Label156.Text = "cm"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(6, 75)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(104, 12)
        Me.Label157.TabIndex = 96
        Me.Label157.Tag = ""
        Me.Label157.Text = "Dist. primer perímetro p:"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(116, 72)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(42, 18)
        Me.TextBox10.TabIndex = 31
        Me.TextBox10.Text = "12"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(164, 143)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(25, 12)
        Me.Label142.TabIndex = 92
        Me.Label142.Tag = ""
        Me.Label142.Text = "MPa"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(20, 143)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(90, 12)
        Me.Label143.TabIndex = 91
        Me.Label143.Tag = ""
        Me.Label143.Text = "Tensión vertical σyd:"
        Me.ToolTip1.SetToolTip(Me.Label143, resources.GetString("Label143.ToolTip"))
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(116, 140)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(42, 18)
        Me.TextBox9.TabIndex = 35
        Me.TextBox9.Text = "0"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(164, 109)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(8, 12)
        Me.Label136.TabIndex = 89
        Me.Label136.Tag = ""
        Me.Label136.Text = "º"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(40, 109)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(70, 12)
        Me.Label135.TabIndex = 88
        Me.Label135.Tag = ""
        Me.Label135.Text = "Ángulo bielas θ:"
        Me.ToolTip1.SetToolTip(Me.Label135, resources.GetString("Label135.ToolTip"))
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(116, 106)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(42, 18)
        Me.TextBox8.TabIndex = 33
        Me.TextBox8.Text = "26,56"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(164, 228)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(15, 12)
        Me.Label117.TabIndex = 86
        Me.Label117.Tag = ""
        Me.Label117.Text = "‰"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(164, 211)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(13, 12)
        Me.Label116.TabIndex = 52
        Me.Label116.Tag = ""
        Me.Label116.Text = "%"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(187, 225)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(47, 20)
        Me.Button4.TabIndex = 40
        Me.Button4.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.Button4, "Calculador de cuantías: Se considera la cuantía total superior e inferior.")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(-2, 228)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(112, 12)
        Me.Label115.TabIndex = 50
        Me.Label115.Tag = ""
        Me.Label115.Text = "Cuantía zona exterior ρ1e:"
        Me.ToolTip1.SetToolTip(Me.Label115, "Introducir la cuantía anclada de tracción y compresión en ambas direcciones, en " & _
        "los ámbitos bye y bxe.")
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(11, 211)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(99, 12)
        Me.Label114.TabIndex = 48
        Me.Label114.Tag = ""
        Me.Label114.Text = "Reducción por huecos:"
        Me.ToolTip1.SetToolTip(Me.Label114, "El perímetro exterior se puede reducir en este porcentaje por proximidad de hueco" & _
        "s al pilar.")
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(31, 194)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(79, 12)
        Me.Label113.TabIndex = 47
        Me.Label113.Tag = ""
        Me.Label113.Text = "Total perímetros t:"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(116, 225)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(42, 18)
        Me.TextBox7.TabIndex = 39
        Me.TextBox7.Text = "6,20561"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(116, 208)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(42, 18)
        Me.TextBox6.TabIndex = 38
        Me.TextBox6.Text = "100"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(116, 191)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(42, 18)
        Me.TextBox1.TabIndex = 37
        Me.TextBox1.Text = "3"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(4, 160)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(76, 12)
        Me.Label111.TabIndex = 42
        Me.Label111.Tag = ""
        Me.Label111.Text = "Zona exterior:"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(164, 126)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(77, 12)
        Me.Label110.TabIndex = 41
        Me.Label110.Tag = ""
        Me.Label110.Text = "MPa          ( = σ'cd)"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(164, 92)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(8, 12)
        Me.Label109.TabIndex = 40
        Me.Label109.Tag = ""
        Me.Label109.Text = "º"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(164, 41)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(31, 12)
        Me.Label107.TabIndex = 38
        Me.Label107.Tag = ""
        Me.Label107.Text = "ramas"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(11, 126)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(99, 12)
        Me.Label106.TabIndex = 35
        Me.Label106.Tag = ""
        Me.Label106.Text = "Tensión horizontal σxd:"
        Me.ToolTip1.SetToolTip(Me.Label106, "Normalmente no hay compresiones en la dirección de la pieza, con lo que este val" & _
        "or será cero.")
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(116, 123)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(42, 18)
        Me.TextBox5.TabIndex = 34
        Me.TextBox5.Text = "0"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(20, 92)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(90, 12)
        Me.Label105.TabIndex = 33
        Me.Label105.Tag = ""
        Me.Label105.Text = "Ángulo armaduras α:"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(3, 58)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(107, 12)
        Me.Label104.TabIndex = 32
        Me.Label104.Tag = ""
        Me.Label104.Text = "Separación perímetros s:"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(116, 89)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(42, 18)
        Me.TextBox4.TabIndex = 32
        Me.TextBox4.Text = "90"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(116, 55)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(42, 18)
        Me.TextBox3.TabIndex = 30
        Me.TextBox3.Text = "10"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(116, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(42, 18)
        Me.TextBox2.TabIndex = 29
        Me.TextBox2.Text = "16"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(16, 41)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(94, 12)
        Me.Label103.TabIndex = 28
        Me.Label103.Tag = ""
        Me.Label103.Text = "Ramas por perímetro:"
        Me.ToolTip1.SetToolTip(Me.Label103, "En pilares de medianera y esquina hay que descontar las ramas próximas al borde " & _
        "(fuera del perímetro crítico)")
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(164, 22)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(21, 12)
        Me.Label101.TabIndex = 27
        Me.Label101.Tag = ""
        Me.Label101.Text = "mm"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(57, 22)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(53, 12)
        Me.Label102.TabIndex = 23
        Me.Label102.Tag = ""
        Me.Label102.Text = "Diámetro ø:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox1.Location = New System.Drawing.Point(116, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox1.TabIndex = 28
        Me.ComboBox1.Text = "8"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Help
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(9, 177)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(121, 16)
        Me.CheckBox1.TabIndex = 36
        Me.CheckBox1.Text = "Armadura en esquinas: "
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Si se modifica esta opción, es necesario verificar el número de ramas por períme" & _
        "tro.")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(164, 58)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(18, 12)
        Me.Label108.TabIndex = 39
        Me.Label108.Tag = ""
        Me.Label108.Text = "cm"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(219, 58)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(88, 12)
        Me.Label192.TabIndex = 100
        Me.Label192.Tag = ""
        Me.Label192.Text = "(Máx.                     cm)"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(219, 75)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(88, 12)
        Me.Label193.TabIndex = 101
        Me.Label193.Tag = ""
        Me.Label193.Text = "(Máx.                     cm)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label175)
        Me.GroupBox6.Controls.Add(Me.Label174)
        Me.GroupBox6.Controls.Add(Me.Label173)
        Me.GroupBox6.Controls.Add(Me.Label172)
        Me.GroupBox6.Controls.Add(Me.Label171)
        Me.GroupBox6.Controls.Add(Me.Label170)
        Me.GroupBox6.Controls.Add(Me.Label169)
        Me.GroupBox6.Controls.Add(Me.Label168)
        Me.GroupBox6.Controls.Add(Me.Label167)
        Me.GroupBox6.Controls.Add(Me.Label166)
        Me.GroupBox6.Controls.Add(Me.Label165)
        Me.GroupBox6.Controls.Add(Me.Label164)
        Me.GroupBox6.Controls.Add(Me.Label163)
        Me.GroupBox6.Controls.Add(Me.Label162)
        Me.GroupBox6.Controls.Add(Me.Label153)
        Me.GroupBox6.Controls.Add(Me.Label151)
        Me.GroupBox6.Controls.Add(Me.Label150)
        Me.GroupBox6.Controls.Add(Me.Label149)
        Me.GroupBox6.Controls.Add(Me.Label148)
        Me.GroupBox6.Controls.Add(Me.Label147)
        Me.GroupBox6.Controls.Add(Me.Label146)
        Me.GroupBox6.Controls.Add(Me.Label145)
        Me.GroupBox6.Controls.Add(Me.Label144)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.Label99)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.Label97)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.Label88)
        Me.GroupBox6.Controls.Add(Me.Label87)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label83)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Controls.Add(Me.Label79)
        Me.GroupBox6.Controls.Add(Me.Label77)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label78)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(565, 41)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(283, 438)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Resultados"
        '
        'Label175
        '
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(118, 374)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(40, 13)
        Me.Label175.TabIndex = 110
        Me.Label175.Tag = ""
        Me.Label175.Text = "0"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(164, 374)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(43, 12)
        Me.Label174.TabIndex = 109
        Me.Label174.Tag = ""
        Me.Label174.Text = "Cumple"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(8, 374)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(104, 12)
        Me.Label173.TabIndex = 108
        Me.Label173.Tag = ""
        Me.Label173.Text = "γm = Rmáx / ( β * Fsd) ="
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(164, 358)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(17, 12)
        Me.Label172.TabIndex = 107
        Me.Label172.Tag = ""
        Me.Label172.Text = "kN"
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(118, 357)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(40, 13)
        Me.Label171.TabIndex = 106
        Me.Label171.Tag = ""
        Me.Label171.Text = "0"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(1, 358)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(111, 12)
        Me.Label170.TabIndex = 105
        Me.Label170.Tag = ""
        Me.Label170.Text = "Rmáx = 0.3 * fcd * u0 * d ="
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(3, 341)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(165, 12)
        Me.Label169.TabIndex = 104
        Me.Label169.Tag = ""
        Me.Label169.Text = "Resistencia máxima (EHE 46.4)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(164, 303)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(17, 12)
        Me.Label168.TabIndex = 103
        Me.Label168.Tag = ""
        Me.Label168.Text = "kN"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(164, 319)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(43, 12)
        Me.Label167.TabIndex = 102
        Me.Label167.Tag = ""
        Me.Label167.Text = "Cumple"
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(118, 319)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(40, 13)
        Me.Label166.TabIndex = 101
        Me.Label166.Tag = ""
        Me.Label166.Text = "0"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(7, 320)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(105, 12)
        Me.Label165.TabIndex = 100
        Me.Label165.Tag = ""
        Me.Label165.Text = "γv,ext = Vcu,ext / Fsd ="
    End Sub

End Class
