Partial Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentDominios()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPmain))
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
        '
        'Dominios
        '
        Me.Dominios.Controls.Add(Me.Label395)
        Me.Dominios.Controls.Add(Me.Label394)
        Me.Dominios.Controls.Add(Me.Label393)
        Me.Dominios.Controls.Add(Me.Label392)
        Me.Dominios.Controls.Add(Me.GroupBox17)
        Me.Dominios.Controls.Add(Me.TrackBar1)
        Me.Dominios.Controls.Add(Me.Label383)
        Me.Dominios.Controls.Add(Me.GroupBox18)
        Me.Dominios.Controls.Add(Me.Dom_Dib2)
        Me.Dominios.Controls.Add(Me.Dom_dib)
        Me.Dominios.Location = New System.Drawing.Point(4, 22)
        Me.Dominios.Name = "Dominios"
        Me.Dominios.Size = New System.Drawing.Size(860, 659)
        Me.Dominios.TabIndex = 2
        Me.Dominios.Text = "Dominios (experimental)"
        Me.Dominios.UseVisualStyleBackColor = True
        '
        'Label395
        '
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(530, 276)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(41, 13)
        Me.Label395.TabIndex = 182
        Me.Label395.Tag = ""
        Me.Label395.Text = "-10.00"
        '
        'Label394
        '
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(432, 292)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(41, 13)
        Me.Label394.TabIndex = 180
        Me.Label394.Tag = ""
        Me.Label394.Text = "-10.00"
        '
        'Label393
        '
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(12, 276)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(26, 13)
        Me.Label393.TabIndex = 179
        Me.Label393.Tag = ""
        Me.Label393.Text = "-10.00"
        '
        'Label392
        '
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(12, 445)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(26, 13)
        Me.Label392.TabIndex = 178
        Me.Label392.Tag = ""
        Me.Label392.Text = "-10.00"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label374)
        Me.GroupBox17.Controls.Add(Me.Label375)
        Me.GroupBox17.Controls.Add(Me.Label376)
        Me.GroupBox17.Controls.Add(Me.ComboBox31)
        Me.GroupBox17.Controls.Add(Me.Label377)
        Me.GroupBox17.Controls.Add(Me.Label378)
        Me.GroupBox17.Controls.Add(Me.Label379)
        Me.GroupBox17.Controls.Add(Me.TextBox53)
        Me.GroupBox17.Controls.Add(Me.Label380)
        Me.GroupBox17.Controls.Add(Me.Label381)
        Me.GroupBox17.Controls.Add(Me.Label382)
        Me.GroupBox17.Controls.Add(Me.TextBox54)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 117)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(175, 136)
        Me.GroupBox17.TabIndex = 25
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Geometría"
        '
        'Label374
        '
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(103, 79)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(40, 13)
        Me.Label374.TabIndex = 177
        Me.Label374.Tag = ""
        Me.Label374.Text = "0"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(151, 78)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(13, 12)
        Me.Label375.TabIndex = 176
        Me.Label375.Text = "m"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(3, 78)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(94, 12)
        Me.Label376.TabIndex = 175
        Me.Label376.Text = "Canto útil d = c - r - ø ="
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox31.Location = New System.Drawing.Point(103, 56)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox31.TabIndex = 52
        Me.ComboBox31.Text = "12"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(151, 60)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(21, 12)
        Me.Label377.TabIndex = 173
        Me.Label377.Tag = ""
        Me.Label377.Text = "mm"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(151, 41)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(21, 12)
        Me.Label378.TabIndex = 172
        Me.Label378.Tag = ""
        Me.Label378.Text = "mm"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(151, 22)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(13, 12)
        Me.Label379.TabIndex = 171
        Me.Label379.Tag = ""
        Me.Label379.Text = "m"
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(103, 19)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(42, 18)
        Me.TextBox53.TabIndex = 50
        Me.TextBox53.Text = "0.30"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(6, 60)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(91, 12)
        Me.Label380.TabIndex = 168
        Me.Label380.Tag = ""
        Me.Label380.Text = "Máximo ø a tracción:"
        Me.ToolTip1.SetToolTip(Me.Label380, "El canto útil se reduce en esta cantidad para poder considerarlo hasta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el centro de gravedad de la " & _
                "armadura traccionada, con cruce de armaduras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Al reducir el canto útil se incrementa l" & _
                "a cuantía.")
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(24, 41)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(73, 12)
        Me.Label381.TabIndex = 167
        Me.Label381.Tag = ""
        Me.Label381.Text = "Recubrimiento r:"
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(57, 22)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(40, 12)
        Me.Label382.TabIndex = 166
        Me.Label382.Tag = ""
        Me.Label382.Text = "Canto c:"
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(103, 38)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(42, 18)
        Me.TextBox54.TabIndex = 51
        Me.TextBox54.Text = "45"
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(14, 461)
        Me.TrackBar1.Maximum = 280
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(412, 45)
        Me.TrackBar1.TabIndex = 24
        Me.TrackBar1.TickFrequency = 0
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(3, 5)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(355, 13)
        Me.Label383.TabIndex = 22
        Me.Label383.Text = "Dominios de deformación y momento límite según EHE 42.1.3"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckBox4)
        Me.GroupBox18.Controls.Add(Me.Label384)
        Me.GroupBox18.Controls.Add(Me.Label385)
        Me.GroupBox18.Controls.Add(Me.Label386)
        Me.GroupBox18.Controls.Add(Me.TextBox55)
        Me.GroupBox18.Controls.Add(Me.ComboBox32)
        Me.GroupBox18.Controls.Add(Me.ComboBox33)
        Me.GroupBox18.Controls.Add(Me.Label387)
        Me.GroupBox18.Controls.Add(Me.Label388)
        Me.GroupBox18.Controls.Add(Me.TextBox56)
        Me.GroupBox18.Controls.Add(Me.Label389)
        Me.GroupBox18.Controls.Add(Me.Label390)
        Me.GroupBox18.Controls.Add(Me.Label391)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(313, 90)
        Me.GroupBox18.TabIndex = 21
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Materiales"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Help
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(189, 67)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox4.TabIndex = 9
        Me.CheckBox4.Text = "Limitar fyαd a 400 MPa"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Recomendación en comentario de EHE 40.2 para controlar la fisuración en situacion" & _
                "es de servicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se podría desactivar si sólo interesa analizar el esta" & _
                "do límite último.")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(6, 52)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(39, 12)
        Me.Label384.TabIndex = 3
        Me.Label384.Tag = ""
        Me.Label384.Text = "Acero:"
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(6, 16)
        Me.Label385.Name = "Label385"
        Me.Label385.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label385.Size = New System.Drawing.Size(57, 12)
        Me.Label385.TabIndex = 0
        Me.Label385.Tag = ""
        Me.Label385.Text = "Hormigón:"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(164, 52)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(25, 12)
        Me.Label386.TabIndex = 11
        Me.Label386.Tag = ""
        Me.Label386.Text = "MPa"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(116, 32)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(42, 18)
        Me.TextBox55.TabIndex = 6
        Me.TextBox55.Text = "1.5"
        '
        'ComboBox32
        '
        Me.ComboBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"400", "500"})
        Me.ComboBox32.Location = New System.Drawing.Point(116, 49)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox32.TabIndex = 7
        Me.ComboBox32.Text = "500"
        '
        'ComboBox33
        '
        Me.ComboBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"25", "30", "35", "40"})
        Me.ComboBox33.Location = New System.Drawing.Point(116, 13)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox33.Sorted = True
        Me.ComboBox33.TabIndex = 5
        Me.ComboBox33.Text = "30"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(89, 70)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(21, 13)
        Me.Label387.TabIndex = 5
        Me.Label387.Tag = ""
        Me.Label387.Text = "γs:"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(84, 52)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(26, 12)
        Me.Label388.TabIndex = 4
        Me.Label388.Tag = ""
        Me.Label388.Text = "fyαk:"
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(116, 68)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(42, 18)
        Me.TextBox56.TabIndex = 8
        Me.TextBox56.Text = "1.15"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(91, 35)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(19, 12)
        Me.Label389.TabIndex = 2
        Me.Label389.Tag = ""
        Me.Label389.Text = "γc:"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(164, 16)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(25, 12)
        Me.Label390.TabIndex = 0
        Me.Label390.Tag = ""
        Me.Label390.Text = "MPa"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(89, 16)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(21, 12)
        Me.Label391.TabIndex = 1
        Me.Label391.Tag = ""
        Me.Label391.Text = "fck:"
        '
        'Dom_Dib2
        '
        Me.Dom_Dib2.BackColor = System.Drawing.Color.Ivory
        Me.Dom_Dib2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom_Dib2.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Dom_Dib2.Location = New System.Drawing.Point(496, 292)
        Me.Dom_Dib2.Name = "Dom_Dib2"
        Me.Dom_Dib2.Size = New System.Drawing.Size(108, 150)
        Me.Dom_Dib2.TabIndex = 181
        Me.Dom_Dib2.TabStop = False
        '
        'Dom_dib
        '
        Me.Dom_dib.BackColor = System.Drawing.Color.Ivory
        Me.Dom_dib.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom_dib.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Dom_dib.Location = New System.Drawing.Point(14, 292)
        Me.Dom_dib.Name = "Dom_dib"
        Me.Dom_dib.Size = New System.Drawing.Size(412, 150)
        Me.Dom_dib.TabIndex = 23
        Me.Dom_dib.TabStop = False
        '
        'fb00
        '
        Me.fb00.Enabled = False
        Me.fb00.Image = CType(resources.GetObject("fb00.Image"), System.Drawing.Image)
        Me.fb00.Location = New System.Drawing.Point(813, 2)
        Me.fb00.Name = "fb00"
        Me.fb00.Size = New System.Drawing.Size(22, 22)
        Me.fb00.TabIndex = 116
        Me.ToolTip1.SetToolTip(Me.fb00, "Guarda")
        Me.fb00.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox7.Cursor = System.Windows.Forms.Cursors.Help
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(216, 34)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(91, 16)
        Me.CheckBox7.TabIndex = 12
        Me.CheckBox7.Text = "Control reducido"
        Me.ToolTip1.SetToolTip(Me.CheckBox7, "Recomendación en comentario de EHE 40.2 para controlar la fisuración en situacion" & _
                "es de servicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se podría desactivar si sólo interesa analizar el esta" & _
                "do límite último.")
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label582
        '
        Me.Label582.AutoSize = True
        Me.Label582.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.Location = New System.Drawing.Point(6, 52)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(39, 12)
        Me.Label582.TabIndex = 3
        Me.Label582.Tag = ""
        Me.Label582.Text = "Acero:"
        '
        'Label583
        '
        Me.Label583.AutoSize = True
        Me.Label583.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.Location = New System.Drawing.Point(6, 16)
        Me.Label583.Name = "Label583"
        Me.Label583.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label583.Size = New System.Drawing.Size(57, 12)
        Me.Label583.TabIndex = 0
        Me.Label583.Tag = ""
        Me.Label583.Text = "Hormigón:"
        '
        'Label584
        '
        Me.Label584.AutoSize = True
        Me.Label584.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label584.Location = New System.Drawing.Point(164, 52)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(25, 12)
        Me.Label584.TabIndex = 11
        Me.Label584.Tag = ""
        Me.Label584.Text = "MPa"
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(116, 32)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(42, 18)
        Me.TextBox76.TabIndex = 6
        Me.TextBox76.Text = "1.5"
        '
        'ComboBox37
        '
        Me.ComboBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"400", "500"})
        Me.ComboBox37.Location = New System.Drawing.Point(116, 49)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox37.TabIndex = 7
        Me.ComboBox37.Text = "500"
        '
        'ComboBox38
        '
        Me.ComboBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"25", "30", "35", "40"})
        Me.ComboBox38.Location = New System.Drawing.Point(116, 13)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox38.Sorted = True
        Me.ComboBox38.TabIndex = 5
        Me.ComboBox38.Text = "30"
        '
        'Label585
        '
        Me.Label585.AutoSize = True
        Me.Label585.Location = New System.Drawing.Point(89, 70)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(21, 13)
        Me.Label585.TabIndex = 5
        Me.Label585.Tag = ""
        Me.Label585.Text = "γs:"
        '
        'Label586
        '
        Me.Label586.AutoSize = True
        Me.Label586.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.Location = New System.Drawing.Point(84, 52)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(26, 12)
        Me.Label586.TabIndex = 4
        Me.Label586.Tag = ""
        Me.Label586.Text = "fyαk:"
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(116, 68)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(42, 18)
        Me.TextBox77.TabIndex = 8
        Me.TextBox77.Text = "1.15"
        '
        'Label587
        '
        Me.Label587.AutoSize = True
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(91, 35)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(19, 12)
        Me.Label587.TabIndex = 2
        Me.Label587.Tag = ""
        Me.Label587.Text = "γc:"
        '
        'Label588
        '
        Me.Label588.AutoSize = True
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(164, 16)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(25, 12)
        Me.Label588.TabIndex = 0
        Me.Label588.Tag = ""
        Me.Label588.Text = "MPa"
        '
        'Label589
        '
        Me.Label589.AutoSize = True
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(89, 16)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(21, 12)
        Me.Label589.TabIndex = 1
        Me.Label589.Tag = ""
        Me.Label589.Text = "fck:"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 32000
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.ReshowDelay = 0
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(6, 60)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(91, 12)
        Me.Label371.TabIndex = 168
        Me.Label371.Tag = ""
        Me.Label371.Text = "Máximo ø a tracción:"
        Me.ToolTip1.SetToolTip(Me.Label371, "El canto útil se reduce en esta cantidad para poder considerarlo hasta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el centro de gravedad de la " & _
                "armadura traccionada, con cruce de armaduras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Al reducir el canto útil se incrementa l" & _
                "a cuantía.")
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Help
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(189, 67)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "Limitar fyαd a 400 MPa"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "Recomendación en comentario de EHE 40.2 para controlar la fisuración en situacion" & _
                "es de servicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se podría desactivar si sólo interesa analizar el esta" & _
                "do límite último.")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(187, 18)
        Me.Button10.Name = "Button10"
    End Sub

End Class
