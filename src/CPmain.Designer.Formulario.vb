Partial Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentFormulario()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPmain))
        Me.Button10.Size = New System.Drawing.Size(47, 20)
        Me.Button10.TabIndex = 25
        Me.Button10.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.Button10, "Calculador de cargas en desarrollo.")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(186, 177)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(47, 20)
        Me.Button9.TabIndex = 40
        Me.Button9.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.Button9, "Calculador de cuantías: Se considera la cuantía total superior e inferior.")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'soltapa
        '
        Me.soltapa.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.soltapa.Cursor = System.Windows.Forms.Cursors.Help
        Me.soltapa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soltapa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.soltapa.Location = New System.Drawing.Point(12, 27)
        Me.soltapa.Name = "soltapa"
        Me.soltapa.Size = New System.Drawing.Size(340, 20)
        Me.soltapa.TabIndex = 136
        Me.soltapa.Tag = ""
        Me.soltapa.Text = "Utilice los botones ""Devolver valor"" o ""Cancelar"""
        Me.soltapa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.soltapa, "Utilice los botones ""Devolver valor"" o ""Cancelar""")
        Me.soltapa.Visible = False
        '
        'fb01
        '
        Me.fb01.Enabled = False
        Me.fb01.Image = CType(resources.GetObject("fb01.Image"), System.Drawing.Image)
        Me.fb01.Location = New System.Drawing.Point(835, 2)
        Me.fb01.Name = "fb01"
        Me.fb01.Size = New System.Drawing.Size(22, 22)
        Me.fb01.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me.fb01, "Borrar")
        Me.fb01.UseVisualStyleBackColor = True
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeCalcútilesToolStripMenuItem})
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        '
        'AcercaDeCalcútilesToolStripMenuItem
        '
        Me.AcercaDeCalcútilesToolStripMenuItem.Name = "AcercaDeCalcútilesToolStripMenuItem"
        Me.AcercaDeCalcútilesToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AcercaDeCalcútilesToolStripMenuItem.Text = "Acerca de Calcútiles Ferrer"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem1, Me.CálculosToolStripMenuItem, Me.AcercaDeToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(891, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem1
        '
        Me.ArchivoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuardarToolStripMenuItem, Me.BorrarToolStripMenuItem, Me.ImprimirToolStripMenuItem, Me.SalirToolStripMenuItem1})
        Me.ArchivoToolStripMenuItem1.Name = "ArchivoToolStripMenuItem1"
        Me.ArchivoToolStripMenuItem1.Size = New System.Drawing.Size(55, 20)
        Me.ArchivoToolStripMenuItem1.Text = "Archivo"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'BorrarToolStripMenuItem
        '
        Me.BorrarToolStripMenuItem.Name = "BorrarToolStripMenuItem"
        Me.BorrarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.BorrarToolStripMenuItem.Text = "Borrar"
        '
        'ImprimirToolStripMenuItem
        '
        Me.ImprimirToolStripMenuItem.Name = "ImprimirToolStripMenuItem"
        Me.ImprimirToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ImprimirToolStripMenuItem.Text = "Imprimir..."
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.SalirToolStripMenuItem1.Text = "Salir"
        '
        'CálculosToolStripMenuItem
        '
        Me.CálculosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PunzonamientoEHE2008ToolStripMenuItem, Me.PunzonamientoEHE98ToolStripMenuItem, Me.CuantíasToolStripMenuItem})
        Me.CálculosToolStripMenuItem.Name = "CálculosToolStripMenuItem"
        Me.CálculosToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.CálculosToolStripMenuItem.Text = "Cálculos"
        '
        'PunzonamientoEHE2008ToolStripMenuItem
        '
        Me.PunzonamientoEHE2008ToolStripMenuItem.Name = "PunzonamientoEHE2008ToolStripMenuItem"
        Me.PunzonamientoEHE2008ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PunzonamientoEHE2008ToolStripMenuItem.Text = "Punzonamiento EHE-2008"
        '
        'PunzonamientoEHE98ToolStripMenuItem
        '
        Me.PunzonamientoEHE98ToolStripMenuItem.Name = "PunzonamientoEHE98ToolStripMenuItem"
        Me.PunzonamientoEHE98ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PunzonamientoEHE98ToolStripMenuItem.Text = "Punzonamiento EHE-98"
        '
        'CuantíasToolStripMenuItem
        '
        Me.CuantíasToolStripMenuItem.Name = "CuantíasToolStripMenuItem"
        Me.CuantíasToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CuantíasToolStripMenuItem.Text = "Cuantías"
        '
        'AcercaDeToolStripMenuItem1
        '
        Me.AcercaDeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeCalcútilesPinoToolStripMenuItem})
        Me.AcercaDeToolStripMenuItem1.Name = "AcercaDeToolStripMenuItem1"
        Me.AcercaDeToolStripMenuItem1.Size = New System.Drawing.Size(79, 20)
        Me.AcercaDeToolStripMenuItem1.Text = "Acerca de..."
        '
        'AcercaDeCalcútilesPinoToolStripMenuItem
        '
        Me.AcercaDeCalcútilesPinoToolStripMenuItem.Name = "AcercaDeCalcútilesPinoToolStripMenuItem"
        Me.AcercaDeCalcútilesPinoToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AcercaDeCalcútilesPinoToolStripMenuItem.Text = "Acerca de Calc-útiles Ferrer"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(770, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(260, 12)
        Me.Label181.TabIndex = 118
        Me.Label181.Tag = ""
        Me.Label181.Text = "J«6™ÆßrÛfË]}ÍUÃQqç&X†¶æ%M°ÙùJzªá-_" & Global.Microsoft.VisualBasic.ChrW(143) & "¿ø7…æhÐ^~ÎVÄR"
        Me.Label181.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label365)
        Me.GroupBox16.Controls.Add(Me.Label366)
        Me.GroupBox16.Controls.Add(Me.Label367)
        Me.GroupBox16.Controls.Add(Me.ComboBox30)
        Me.GroupBox16.Controls.Add(Me.Label368)
        Me.GroupBox16.Controls.Add(Me.Label369)
        Me.GroupBox16.Controls.Add(Me.Label370)
        Me.GroupBox16.Controls.Add(Me.TextBox51)
        Me.GroupBox16.Controls.Add(Me.Label371)
        Me.GroupBox16.Controls.Add(Me.Label372)
        Me.GroupBox16.Controls.Add(Me.Label373)
        Me.GroupBox16.Controls.Add(Me.TextBox52)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 115)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(175, 170)
        Me.GroupBox16.TabIndex = 20
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Geometría"
        '
        'Label365
        '
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(103, 79)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(40, 13)
        Me.Label365.TabIndex = 177
        Me.Label365.Tag = ""
        Me.Label365.Text = "0"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(151, 78)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(13, 12)
        Me.Label366.TabIndex = 176
        Me.Label366.Text = "m"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(3, 78)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(94, 12)
        Me.Label367.TabIndex = 175
        Me.Label367.Text = "Canto útil d = c - r - ø ="
        '
        'ComboBox30
        '
        Me.ComboBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.ComboBox30.Location = New System.Drawing.Point(103, 56)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox30.TabIndex = 52
        Me.ComboBox30.Text = "12"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(151, 60)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(21, 12)
        Me.Label368.TabIndex = 173
        Me.Label368.Tag = ""
        Me.Label368.Text = "mm"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(151, 41)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(21, 12)
        Me.Label369.TabIndex = 172
        Me.Label369.Tag = ""
        Me.Label369.Text = "mm"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(151, 22)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(13, 12)
        Me.Label370.TabIndex = 171
        Me.Label370.Tag = ""
        Me.Label370.Text = "m"
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(103, 19)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(42, 18)
        Me.TextBox51.TabIndex = 50
        Me.TextBox51.Text = "0.30"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(24, 41)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(73, 12)
        Me.Label372.TabIndex = 167
        Me.Label372.Tag = ""
        Me.Label372.Text = "Recubrimiento r:"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(57, 22)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(40, 12)
        Me.Label373.TabIndex = 166
        Me.Label373.Tag = ""
        Me.Label373.Text = "Canto c:"
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(103, 38)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(42, 18)
        Me.TextBox52.TabIndex = 51
        Me.TextBox52.Text = "45"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(3, 3)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(355, 13)
        Me.Label364.TabIndex = 17
        Me.Label364.Text = "Dominios de deformación y momento límite según EHE 42.1.3"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBox3)
        Me.GroupBox15.Controls.Add(Me.Label75)
        Me.GroupBox15.Controls.Add(Me.Label76)
        Me.GroupBox15.Controls.Add(Me.Label112)
        Me.GroupBox15.Controls.Add(Me.TextBox48)
        Me.GroupBox15.Controls.Add(Me.ComboBox28)
        Me.GroupBox15.Controls.Add(Me.ComboBox29)
        Me.GroupBox15.Controls.Add(Me.Label356)
        Me.GroupBox15.Controls.Add(Me.Label358)
        Me.GroupBox15.Controls.Add(Me.TextBox50)
        Me.GroupBox15.Controls.Add(Me.Label359)
        Me.GroupBox15.Controls.Add(Me.Label361)
        Me.GroupBox15.Controls.Add(Me.Label363)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(313, 90)
        Me.GroupBox15.TabIndex = 11
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Materiales"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(6, 52)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(39, 12)
        Me.Label75.TabIndex = 3
        Me.Label75.Tag = ""
        Me.Label75.Text = "Acero:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(57, 12)
        Me.Label76.TabIndex = 0
        Me.Label76.Tag = ""
        Me.Label76.Text = "Hormigón:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(164, 52)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(25, 12)
        Me.Label112.TabIndex = 11
        Me.Label112.Tag = ""
        Me.Label112.Text = "MPa"
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(116, 32)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(42, 18)
        Me.TextBox48.TabIndex = 6
        Me.TextBox48.Text = "1.5"
        '
        'ComboBox28
        '
        Me.ComboBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"400", "500"})
        Me.ComboBox28.Location = New System.Drawing.Point(116, 49)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox28.TabIndex = 7
        Me.ComboBox28.Text = "500"
        '
        'ComboBox29
        '
        Me.ComboBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"25", "30", "35", "40"})
        Me.ComboBox29.Location = New System.Drawing.Point(116, 13)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(42, 20)
        Me.ComboBox29.Sorted = True
        Me.ComboBox29.TabIndex = 5
        Me.ComboBox29.Text = "30"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(89, 70)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(21, 13)
        Me.Label356.TabIndex = 5
        Me.Label356.Tag = ""
        Me.Label356.Text = "γs:"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(84, 52)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(26, 12)
        Me.Label358.TabIndex = 4
        Me.Label358.Tag = ""
        Me.Label358.Text = "fyαk:"
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(116, 68)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(42, 18)
        Me.TextBox50.TabIndex = 8
        Me.TextBox50.Text = "1.15"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(91, 35)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(19, 12)
        Me.Label359.TabIndex = 2
        Me.Label359.Tag = ""
        Me.Label359.Text = "γc:"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(164, 16)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(25, 12)
        Me.Label361.TabIndex = 0
        Me.Label361.Tag = ""
        Me.Label361.Text = "MPa"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(89, 16)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(21, 12)
        Me.Label363.TabIndex = 1
        Me.Label363.Tag = ""
        Me.Label363.Text = "fck:"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.CheckBox7)
        Me.GroupBox25.Controls.Add(Me.Label582)
        Me.GroupBox25.Controls.Add(Me.Label583)
        Me.GroupBox25.Controls.Add(Me.Label584)
        Me.GroupBox25.Controls.Add(Me.TextBox76)
        Me.GroupBox25.Controls.Add(Me.ComboBox37)
        Me.GroupBox25.Controls.Add(Me.ComboBox38)
        Me.GroupBox25.Controls.Add(Me.Label585)
        Me.GroupBox25.Controls.Add(Me.Label586)
        Me.GroupBox25.Controls.Add(Me.TextBox77)
        Me.GroupBox25.Controls.Add(Me.Label587)
        Me.GroupBox25.Controls.Add(Me.Label588)
        Me.GroupBox25.Controls.Add(Me.Label589)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(9, 44)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(313, 90)
        Me.GroupBox25.TabIndex = 106
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Materiales"
        '
        'fb02
        '
        Me.fb02.Image = CType(resources.GetObject("fb02.Image"), System.Drawing.Image)
        Me.fb02.Location = New System.Drawing.Point(857, 2)
        Me.fb02.Name = "fb02"
        Me.fb02.Size = New System.Drawing.Size(22, 22)
        Me.fb02.TabIndex = 138
        Me.fb02.UseVisualStyleBackColor = True
        '
        'fb03
        '
        Me.fb03.Image = CType(resources.GetObject("fb03.Image"), System.Drawing.Image)
        Me.fb03.Location = New System.Drawing.Point(454, 2)
        Me.fb03.Name = "fb03"
        Me.fb03.Size = New System.Drawing.Size(22, 22)
        Me.fb03.TabIndex = 139
        Me.fb03.TabStop = False
        Me.fb03.UseVisualStyleBackColor = True
        Me.fb03.Visible = False
        '
        'fb04
        '
        Me.fb04.Image = CType(resources.GetObject("fb04.Image"), System.Drawing.Image)
        Me.fb04.Location = New System.Drawing.Point(482, 2)
        Me.fb04.Name = "fb04"
        Me.fb04.Size = New System.Drawing.Size(22, 22)
        Me.fb04.TabIndex = 140
        Me.fb04.TabStop = False
        Me.fb04.UseVisualStyleBackColor = True
        Me.fb04.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(770, 12)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(429, 12)
        Me.Label74.TabIndex = 141
        Me.Label74.Tag = ""
        Me.Label74.Text = "J«6™ÆßrÛfË]}ÍUÃQqç8f–Ææ2RÉ_Ö#†çrÕiÙ&‹þ=XrÈL¾P¹ËXxësá ŒõwÜiÌTµÕdÅV·×kÞlŒü" & _
            Global.Microsoft.VisualBasic.ChrW(141) & "ü" & Global.Microsoft.VisualBasic.ChrW(129) & "æxáoÝ]É"
        Me.Label74.Visible = False
        '
        'CPmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 724)
        Me.Controls.Add(Me.fb02)
        Me.Controls.Add(Me.fb01)
        Me.Controls.Add(Me.fb00)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.fb04)
        Me.Controls.Add(Me.fb03)
        Me.Controls.Add(Me.f_t00)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.soltapa)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CPmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calc-útiles Ferrer v 2.00 (c) 2007-2009 Tomás Ferrer"
        Me.f_t00.ResumeLayout(False)
        Me.Punz08.ResumeLayout(False)
        Me.Punz08.PerformLayout()
        Me.pg02.ResumeLayout(False)
        Me.pg02.PerformLayout()
        Me.pg04.ResumeLayout(False)
        Me.pg04.PerformLayout()
        Me.pg06.ResumeLayout(False)
        Me.pg06.PerformLayout()
        Me.pg05.ResumeLayout(False)
        Me.pg05.PerformLayout()
        Me.pg03.ResumeLayout(False)
        Me.pg03.PerformLayout()
        Me.pg01.ResumeLayout(False)
        Me.pg01.PerformLayout()
        Me.pg00.ResumeLayout(False)
        Me.pg00.PerformLayout()
        CType(Me.pp00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Punz98.ResumeLayout(False)
        Me.Punz98.PerformLayout()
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
        CType(Me.P2_Dib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cuantías.ResumeLayout(False)
        Me.Cuantías.PerformLayout()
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
        Me.Dominios.ResumeLayout(False)
        Me.Dominios.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.Dom_Dib2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dom_dib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
