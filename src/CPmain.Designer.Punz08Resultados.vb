Option Strict On
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPunz08Resultados()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPmain))
        '
        'pl45
        '
        Me.pl45.TabIndex = 97
        Me.pl45.Tag = ""
        Me.pl45.Text = "cm"
        '
        'pl40
        '
        Me.pl40.AutoSize = True
        Me.pl40.Cursor = System.Windows.Forms.Cursors.Default
        Me.pl40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl40.Location = New System.Drawing.Point(6, 75)
        Me.pl40.Name = "pl40"
        Me.pl40.Size = New System.Drawing.Size(104, 12)
        Me.pl40.TabIndex = 96
        Me.pl40.Tag = ""
        Me.pl40.Text = "Dist. primer perímetro p:"
        '
        'px13
        '
        Me.px13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px13.Location = New System.Drawing.Point(116, 72)
        Me.px13.Name = "px13"
        Me.px13.Size = New System.Drawing.Size(42, 18)
        Me.px13.TabIndex = 25
        Me.px13.Text = "12"
        '
        'pl56
        '
        Me.pl56.AutoSize = True
        Me.pl56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl56.Location = New System.Drawing.Point(163, 159)
        Me.pl56.Name = "pl56"
        Me.pl56.Size = New System.Drawing.Size(54, 12)
        Me.pl56.TabIndex = 86
        Me.pl56.Tag = ""
        Me.pl56.Text = "‰ ( ≤ 20 ‰)"
        '
        'pl55
        '
        Me.pl55.AutoSize = True
        Me.pl55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl55.Location = New System.Drawing.Point(163, 142)
        Me.pl55.Name = "pl55"
        Me.pl55.Size = New System.Drawing.Size(13, 12)
        Me.pl55.TabIndex = 52
        Me.pl55.Tag = ""
        Me.pl55.Text = "%"
        '
        'pb01
        '
        Me.pb01.Cursor = System.Windows.Forms.Cursors.Help
        Me.pb01.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pb01.Location = New System.Drawing.Point(260, 154)
        Me.pb01.Name = "pb01"
        Me.pb01.Size = New System.Drawing.Size(47, 20)
        Me.pb01.TabIndex = 31
        Me.pb01.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.pb01, "Calculador de cuantías: Se considera la cuantía total superior e inferior.")
        Me.pb01.UseVisualStyleBackColor = True
        '
        'pl52
        '
        Me.pl52.AutoSize = True
        Me.pl52.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl52.Location = New System.Drawing.Point(1, 159)
        Me.pl52.Name = "pl52"
        Me.pl52.Size = New System.Drawing.Size(109, 12)
        Me.pl52.TabIndex = 50
        Me.pl52.Tag = ""
        Me.pl52.Text = "Cuantía zona exterior ρle:"
        Me.ToolTip1.SetToolTip(Me.pl52, resources.GetString("pl52.ToolTip"))
        '
        'pl51
        '
        Me.pl51.AutoSize = True
        Me.pl51.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl51.Location = New System.Drawing.Point(11, 142)
        Me.pl51.Name = "pl51"
        Me.pl51.Size = New System.Drawing.Size(99, 12)
        Me.pl51.TabIndex = 48
        Me.pl51.Tag = ""
        Me.pl51.Text = "Reducción por huecos:"
        Me.ToolTip1.SetToolTip(Me.pl51, "El perímetro exterior se puede reducir en este porcentaje por proximidad de huec" & _
                "os al pilar.")
        '
        'pl50
        '
        Me.pl50.AutoSize = True
        Me.pl50.Cursor = System.Windows.Forms.Cursors.Default
        Me.pl50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl50.Location = New System.Drawing.Point(31, 125)
        Me.pl50.Name = "pl50"
        Me.pl50.Size = New System.Drawing.Size(79, 12)
        Me.pl50.TabIndex = 47
        Me.pl50.Tag = ""
        Me.pl50.Text = "Total perímetros t:"
        '
        'px17
        '
        Me.px17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px17.Location = New System.Drawing.Point(116, 156)
        Me.px17.Name = "px17"
        Me.px17.Size = New System.Drawing.Size(42, 18)
        Me.px17.TabIndex = 30
        Me.px17.Text = "6,20561"
        Me.ToolTip1.SetToolTip(Me.px17, resources.GetString("px17.ToolTip"))
        '
        'px16
        '
        Me.px16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px16.Location = New System.Drawing.Point(116, 139)
        Me.px16.Name = "px16"
        Me.px16.Size = New System.Drawing.Size(42, 18)
        Me.px16.TabIndex = 29
        Me.px16.Text = "100"
        '
        'px15
        '
        Me.px15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px15.Location = New System.Drawing.Point(116, 122)
        Me.px15.Name = "px15"
        Me.px15.Size = New System.Drawing.Size(42, 18)
        Me.px15.TabIndex = 27
        Me.px15.Text = "3"
        '
        'pl49
        '
        Me.pl49.AutoSize = True
        Me.pl49.Cursor = System.Windows.Forms.Cursors.Default
        Me.pl49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl49.Location = New System.Drawing.Point(6, 110)
        Me.pl49.Name = "pl49"
        Me.pl49.Size = New System.Drawing.Size(76, 12)
        Me.pl49.TabIndex = 42
        Me.pl49.Tag = ""
        Me.pl49.Text = "Zona exterior:"
        '
        'pl46
        '
        Me.pl46.AutoSize = True
        Me.pl46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl46.Location = New System.Drawing.Point(164, 92)
        Me.pl46.Name = "pl46"
        Me.pl46.Size = New System.Drawing.Size(8, 12)
        Me.pl46.TabIndex = 40
        Me.pl46.Tag = ""
        Me.pl46.Text = "º"
        '
        'pl43
        '
        Me.pl43.AutoSize = True
        Me.pl43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl43.Location = New System.Drawing.Point(164, 41)
        Me.pl43.Name = "pl43"
        Me.pl43.Size = New System.Drawing.Size(31, 12)
        Me.pl43.TabIndex = 38
        Me.pl43.Tag = ""
        Me.pl43.Text = "ramas"
        '
        'pl41
        '
        Me.pl41.AutoSize = True
        Me.pl41.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl41.Location = New System.Drawing.Point(20, 92)
        Me.pl41.Name = "pl41"
        Me.pl41.Size = New System.Drawing.Size(90, 12)
        Me.pl41.TabIndex = 33
        Me.pl41.Tag = ""
        Me.pl41.Text = "Ángulo armaduras α:"
        Me.ToolTip1.SetToolTip(Me.pl41, resources.GetString("pl41.ToolTip"))
        '
        'pl39
        '
        Me.pl39.AutoSize = True
        Me.pl39.Cursor = System.Windows.Forms.Cursors.Default
        Me.pl39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl39.Location = New System.Drawing.Point(3, 58)
        Me.pl39.Name = "pl39"
        Me.pl39.Size = New System.Drawing.Size(107, 12)
        Me.pl39.TabIndex = 32
        Me.pl39.Tag = ""
        Me.pl39.Text = "Separación perímetros s:"
        '
        'px14
        '
        Me.px14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px14.Location = New System.Drawing.Point(116, 89)
        Me.px14.Name = "px14"
        Me.px14.Size = New System.Drawing.Size(42, 18)
        Me.px14.TabIndex = 26
        Me.px14.Text = "90"
        '
        'px12
        '
        Me.px12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px12.Location = New System.Drawing.Point(116, 55)
        Me.px12.Name = "px12"
        Me.px12.Size = New System.Drawing.Size(42, 18)
        Me.px12.TabIndex = 24
        Me.px12.Text = "10"
        '
        'px11
        '
        Me.px11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px11.Location = New System.Drawing.Point(116, 38)
        Me.px11.Name = "px11"
        Me.px11.Size = New System.Drawing.Size(42, 18)
        Me.px11.TabIndex = 23
        Me.px11.Text = "16"
        '
        'pl38
        '
        Me.pl38.AutoSize = True
        Me.pl38.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl38.Location = New System.Drawing.Point(16, 41)
        Me.pl38.Name = "pl38"
        Me.pl38.Size = New System.Drawing.Size(94, 12)
        Me.pl38.TabIndex = 28
        Me.pl38.Tag = ""
        Me.pl38.Text = "Ramas por perímetro:"
        Me.ToolTip1.SetToolTip(Me.pl38, "En pilares de medianera y esquina hay que descontar las ramas próximas al borde (" & _
                "medio pilar)")
        '
        'pl42
        '
        Me.pl42.AutoSize = True
        Me.pl42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl42.Location = New System.Drawing.Point(164, 22)
        Me.pl42.Name = "pl42"
        Me.pl42.Size = New System.Drawing.Size(21, 12)
        Me.pl42.TabIndex = 27
        Me.pl42.Tag = ""
        Me.pl42.Text = "mm"
        '
        'pl37
        '
        Me.pl37.AutoSize = True
        Me.pl37.Cursor = System.Windows.Forms.Cursors.Default
        Me.pl37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl37.Location = New System.Drawing.Point(57, 22)
        Me.pl37.Name = "pl37"
        Me.pl37.Size = New System.Drawing.Size(53, 12)
        Me.pl37.TabIndex = 23
        Me.pl37.Tag = ""
        Me.pl37.Text = "Diámetro ø:"
        '
        'pc06
        '
        Me.pc06.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc06.FormattingEnabled = True
        Me.pc06.Items.AddRange(New Object() {"0", "4", "6", "8", "10", "12", "14", "16", "20", "25", "32"})
        Me.pc06.Location = New System.Drawing.Point(116, 19)
        Me.pc06.Name = "pc06"
        Me.pc06.Size = New System.Drawing.Size(42, 20)
        Me.pc06.TabIndex = 22
        Me.pc06.Text = "8"
        '
        'ph02
        '
        Me.ph02.AutoSize = True
        Me.ph02.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ph02.Cursor = System.Windows.Forms.Cursors.Help
        Me.ph02.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ph02.Location = New System.Drawing.Point(186, 124)
        Me.ph02.Name = "ph02"
        Me.ph02.Size = New System.Drawing.Size(121, 16)
        Me.ph02.TabIndex = 28
        Me.ph02.Text = "Armadura en esquinas: "
        Me.ToolTip1.SetToolTip(Me.ph02, "Si se modifica esta opción, es necesario verificar el número de ramas por períme" & _
                "tro.")
        Me.ph02.UseVisualStyleBackColor = True
        '
        'pl44
        '
        Me.pl44.AutoSize = True
        Me.pl44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl44.Location = New System.Drawing.Point(164, 58)
        Me.pl44.Name = "pl44"
        Me.pl44.Size = New System.Drawing.Size(18, 12)
        Me.pl44.TabIndex = 39
        Me.pl44.Tag = ""
        Me.pl44.Text = "cm"
        '
        'pl47
        '
        Me.pl47.AutoSize = True
        Me.pl47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl47.Location = New System.Drawing.Point(219, 58)
        Me.pl47.Name = "pl47"
        Me.pl47.Size = New System.Drawing.Size(88, 12)
        Me.pl47.TabIndex = 100
        Me.pl47.Tag = ""
        Me.pl47.Text = "(Máx.                     cm)"
        '
        'pl48
        '
        Me.pl48.AutoSize = True
        Me.pl48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl48.Location = New System.Drawing.Point(219, 75)
        Me.pl48.Name = "pl48"
        Me.pl48.Size = New System.Drawing.Size(88, 12)
        Me.pl48.TabIndex = 101
        Me.pl48.Tag = ""
        Me.pl48.Text = "(Máx.                     cm)"
        '
        'pg06
        '
        Me.pg06.Controls.Add(Me.pl130)
        Me.pg06.Controls.Add(Me.pr40)
        Me.pg06.Controls.Add(Me.pl129)
        Me.pg06.Controls.Add(Me.pl125)
        Me.pg06.Controls.Add(Me.pr37)
        Me.pg06.Controls.Add(Me.pl124)
        Me.pg06.Controls.Add(Me.pl123)
        Me.pg06.Controls.Add(Me.pr48)
        Me.pg06.Controls.Add(Me.pr49)
        Me.pg06.Controls.Add(Me.pl143)
        Me.pg06.Controls.Add(Me.pl142)
        Me.pg06.Controls.Add(Me.pr47)
        Me.pg06.Controls.Add(Me.pl141)
        Me.pg06.Controls.Add(Me.pl140)
        Me.pg06.Controls.Add(Me.pl138)
        Me.pg06.Controls.Add(Me.pr46)
        Me.pg06.Controls.Add(Me.pr45)
        Me.pg06.Controls.Add(Me.pl139)
        Me.pg06.Controls.Add(Me.pr44)
        Me.pg06.Controls.Add(Me.pl137)
        Me.pg06.Controls.Add(Me.pl136)
        Me.pg06.Controls.Add(Me.pr51)
        Me.pg06.Controls.Add(Me.pl146)
        Me.pg06.Controls.Add(Me.pl144)
        Me.pg06.Controls.Add(Me.pr50)
        Me.pg06.Controls.Add(Me.pl145)
        Me.pg06.Controls.Add(Me.pl135)
        Me.pg06.Controls.Add(Me.pr43)
        Me.pg06.Controls.Add(Me.pr42)
        Me.pg06.Controls.Add(Me.pl134)
        Me.pg06.Controls.Add(Me.pl133)
        Me.pg06.Controls.Add(Me.pr41)
        Me.pg06.Controls.Add(Me.pl132)
        Me.pg06.Controls.Add(Me.pl131)
        Me.pg06.Controls.Add(Me.pl128)
        Me.pg06.Controls.Add(Me.pl127)
        Me.pg06.Controls.Add(Me.pr38)
        Me.pg06.Controls.Add(Me.pr39)
        Me.pg06.Controls.Add(Me.pl122)
        Me.pg06.Controls.Add(Me.pr36)
        Me.pg06.Controls.Add(Me.pl121)
        Me.pg06.Controls.Add(Me.pl120)
        Me.pg06.Controls.Add(Me.pl126)
        Me.pg06.Controls.Add(Me.pl119)
        Me.pg06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pg06.Location = New System.Drawing.Point(565, 41)
        Me.pg06.Name = "pg06"
        Me.pg06.Size = New System.Drawing.Size(283, 370)
        Me.pg06.TabIndex = 105
        Me.pg06.TabStop = False
        Me.pg06.Text = "Resultados"
        '
        'pl130
        '
        Me.pl130.AutoSize = True
        Me.pl130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl130.Location = New System.Drawing.Point(163, 143)
        Me.pl130.Name = "pl130"
        Me.pl130.Size = New System.Drawing.Size(25, 12)
        Me.pl130.TabIndex = 117
        Me.pl130.Tag = ""
        Me.pl130.Text = "MPa"
        '
        'pr40
        '
        Me.pr40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr40.Location = New System.Drawing.Point(118, 143)
        Me.pr40.Name = "pr40"
        Me.pr40.Size = New System.Drawing.Size(40, 13)
        Me.pr40.TabIndex = 116
        Me.pr40.Tag = ""
        Me.pr40.Text = "0"
        '
        'pl129
        '
        Me.pl129.AutoSize = True
        Me.pl129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl129.Location = New System.Drawing.Point(84, 143)
        Me.pl129.Name = "pl129"
        Me.pl129.Size = New System.Drawing.Size(28, 12)
        Me.pl129.TabIndex = 115
        Me.pl129.Tag = ""
        Me.pl129.Text = "τrd' ="
        '
        'pl125
        '
        Me.pl125.AutoSize = True
        Me.pl125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl125.Location = New System.Drawing.Point(164, 76)
        Me.pl125.Name = "pl125"
        Me.pl125.Size = New System.Drawing.Size(25, 12)
        Me.pl125.TabIndex = 114
        Me.pl125.Tag = ""
        Me.pl125.Text = "MPa"
        '
        'pr37
        '
        Me.pr37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr37.Location = New System.Drawing.Point(118, 76)
        Me.pr37.Name = "pr37"
        Me.pr37.Size = New System.Drawing.Size(40, 13)
        Me.pr37.TabIndex = 113
        Me.pr37.Tag = ""
        Me.pr37.Text = "0"
        '
        'pl124
        '
        Me.pl124.AutoSize = True
        Me.pl124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl124.Location = New System.Drawing.Point(68, 76)
        Me.pl124.Name = "pl124"
        Me.pl124.Size = New System.Drawing.Size(44, 12)
        Me.pl124.TabIndex = 112
        Me.pl124.Tag = ""
        Me.pl124.Text = "τrd,mín ="
        '
        'pl123
        '
        Me.pl123.AutoSize = True
        Me.pl123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl123.Location = New System.Drawing.Point(6, 61)
        Me.pl123.Name = "pl123"
        Me.pl123.Size = New System.Drawing.Size(220, 12)
        Me.pl123.TabIndex = 111
        Me.pl123.Tag = ""
        Me.pl123.Text = "τrd,mín = 0,075/γc * ξ ^ (3/2) * fcv ^ (1/2) + 0,1 * σ'cd"
        '
        'pr48
        '
        Me.pr48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr48.Location = New System.Drawing.Point(118, 297)
        Me.pr48.Name = "pr48"
        Me.pr48.Size = New System.Drawing.Size(40, 13)
        Me.pr48.TabIndex = 110
        Me.pr48.Tag = ""
        Me.pr48.Text = "0"
        '
        'pr49
        '
        Me.pr49.AutoSize = True
        Me.pr49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr49.Location = New System.Drawing.Point(164, 297)
        Me.pr49.Name = "pr49"
        Me.pr49.Size = New System.Drawing.Size(43, 12)
        Me.pr49.TabIndex = 109
        Me.pr49.Tag = ""
        Me.pr49.Text = "Cumple"
        '
        'pl143
        '
        Me.pl143.AutoSize = True
        Me.pl143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl143.Location = New System.Drawing.Point(8, 297)
        Me.pl143.Name = "pl143"
        Me.pl143.Size = New System.Drawing.Size(104, 12)
        Me.pl143.TabIndex = 108
        Me.pl143.Tag = ""
        Me.pl143.Text = "γm = Rmáx / ( β * Fsd) ="
        '
        'pl142
        '
        Me.pl142.AutoSize = True
        Me.pl142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl142.Location = New System.Drawing.Point(164, 283)
        Me.pl142.Name = "pl142"
        Me.pl142.Size = New System.Drawing.Size(17, 12)
        Me.pl142.TabIndex = 107
        Me.pl142.Tag = ""
        Me.pl142.Text = "kN"
        '
        'pr47
        '
        Me.pr47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr47.Location = New System.Drawing.Point(118, 283)
        Me.pr47.Name = "pr47"
        Me.pr47.Size = New System.Drawing.Size(40, 13)
        Me.pr47.TabIndex = 106
        Me.pr47.Tag = ""
        Me.pr47.Text = "0"
        '
        'pl141
        '
        Me.pl141.AutoSize = True
        Me.pl141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl141.Location = New System.Drawing.Point(-2, 283)
        Me.pl141.Name = "pl141"
        Me.pl141.Size = New System.Drawing.Size(116, 12)
        Me.pl141.TabIndex = 105
        Me.pl141.Tag = ""
        Me.pl141.Text = "Rmáx = 0.5 * f1cd * u0 * d ="
        '
        'pl140
        '
        Me.pl140.AutoSize = True
        Me.pl140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl140.Location = New System.Drawing.Point(6, 270)
        Me.pl140.Name = "pl140"
        Me.pl140.Size = New System.Drawing.Size(153, 12)
        Me.pl140.TabIndex = 104
        Me.pl140.Tag = ""
        Me.pl140.Text = "Zona adyacente (EHE 46.4.3)"
        '
        'pl138
        '
        Me.pl138.AutoSize = True
        Me.pl138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl138.Location = New System.Drawing.Point(164, 237)
        Me.pl138.Name = "pl138"
        Me.pl138.Size = New System.Drawing.Size(17, 12)
        Me.pl138.TabIndex = 103
        Me.pl138.Tag = ""
        Me.pl138.Text = "kN"
        '
        'pr46
        '
        Me.pr46.AutoSize = True
        Me.pr46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr46.Location = New System.Drawing.Point(164, 250)
        Me.pr46.Name = "pr46"
        Me.pr46.Size = New System.Drawing.Size(43, 12)
        Me.pr46.TabIndex = 102
        Me.pr46.Tag = ""
        Me.pr46.Text = "Cumple"
        '
        'pr45
        '
        Me.pr45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr45.Location = New System.Drawing.Point(118, 250)
        Me.pr45.Name = "pr45"
        Me.pr45.Size = New System.Drawing.Size(40, 13)
        Me.pr45.TabIndex = 101
        Me.pr45.Tag = ""
        Me.pr45.Text = "0"
        '
        'pl139
        '
        Me.pl139.AutoSize = True
        Me.pl139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl139.Location = New System.Drawing.Point(7, 251)
        Me.pl139.Name = "pl139"
        Me.pl139.Size = New System.Drawing.Size(105, 12)
        Me.pl139.TabIndex = 100
        Me.pl139.Tag = ""
        Me.pl139.Text = "γv,ext = Vcu,ext / Fsd ="
        '
        'pr44
        '
        Me.pr44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr44.Location = New System.Drawing.Point(118, 237)
        Me.pr44.Name = "pr44"
        Me.pr44.Size = New System.Drawing.Size(40, 13)
        Me.pr44.TabIndex = 99
        Me.pr44.Tag = ""
        Me.pr44.Text = "0"
        '
        'pl137
        '
        Me.pl137.AutoSize = True
        Me.pl137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl137.Location = New System.Drawing.Point(67, 237)
        Me.pl137.Name = "pl137"
        Me.pl137.Size = New System.Drawing.Size(45, 12)
        Me.pl137.TabIndex = 98
        Me.pl137.Tag = ""
        Me.pl137.Text = "Vcu,ext ="
        '
        'pl136
        '
        Me.pl136.AutoSize = True
        Me.pl136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl136.Location = New System.Drawing.Point(6, 222)
        Me.pl136.Name = "pl136"
        Me.pl136.Size = New System.Drawing.Size(279, 12)
        Me.pl136.TabIndex = 97
        Me.pl136.Tag = ""
        Me.pl136.Text = "Vcu,ext = [0,18/ γc* ξ* (100* ρle * fck1)^ (1/3)+ 0,1* σ'cde] * unef* d"
        '
        'pr51
        '
        Me.pr51.AutoSize = True
        Me.pr51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr51.Location = New System.Drawing.Point(163, 347)
        Me.pr51.Name = "pr51"
        Me.pr51.Size = New System.Drawing.Size(49, 12)
        Me.pr51.TabIndex = 96
        Me.pr51.Tag = ""
        Me.pr51.Text = "Correcta"
        '
        'pl146
        '
        Me.pl146.AutoSize = True
        Me.pl146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl146.Location = New System.Drawing.Point(6, 347)
        Me.pl146.Name = "pl146"
        Me.pl146.Size = New System.Drawing.Size(151, 12)
        Me.pl146.TabIndex = 94
        Me.pl146.Tag = ""
        Me.pl146.Text = "Distancia primer perímetro < 0.5 * d:"
        '
        'pl144
        '
        Me.pl144.AutoSize = True
        Me.pl144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl144.Location = New System.Drawing.Point(6, 315)
        Me.pl144.Name = "pl144"
        Me.pl144.Size = New System.Drawing.Size(193, 12)
        Me.pl144.TabIndex = 93
        Me.pl144.Tag = ""
        Me.pl144.Text = "Disposición de armaduras (EHE 46.5)"
        '
        'pr50
        '
        Me.pr50.AutoSize = True
        Me.pr50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr50.Location = New System.Drawing.Point(163, 330)
        Me.pr50.Name = "pr50"
        Me.pr50.Size = New System.Drawing.Size(49, 12)
        Me.pr50.TabIndex = 92
        Me.pr50.Tag = ""
        Me.pr50.Text = "Correcta"
        '
        'pl145
        '
        Me.pl145.AutoSize = True
        Me.pl145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl145.Location = New System.Drawing.Point(17, 331)
        Me.pl145.Name = "pl145"
        Me.pl145.Size = New System.Drawing.Size(140, 12)
        Me.pl145.TabIndex = 91
        Me.pl145.Tag = ""
        Me.pl145.Text = "Separación perímetros < 0.75 * d:"
        '
        'pl135
        '
        Me.pl135.AutoSize = True
        Me.pl135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl135.Location = New System.Drawing.Point(6, 207)
        Me.pl135.Name = "pl135"
        Me.pl135.Size = New System.Drawing.Size(140, 12)
        Me.pl135.TabIndex = 90
        Me.pl135.Tag = ""
        Me.pl135.Text = "Zona exterior (EHE 46.4.2)"
        '
        'pr43
        '
        Me.pr43.AutoSize = True
        Me.pr43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr43.Location = New System.Drawing.Point(164, 188)
        Me.pr43.Name = "pr43"
        Me.pr43.Size = New System.Drawing.Size(43, 12)
        Me.pr43.TabIndex = 89
        Me.pr43.Tag = ""
        Me.pr43.Text = "Cumple"
        '
        'pr42
        '
        Me.pr42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr42.Location = New System.Drawing.Point(118, 188)
        Me.pr42.Name = "pr42"
        Me.pr42.Size = New System.Drawing.Size(40, 13)
        Me.pr42.TabIndex = 88
        Me.pr42.Tag = ""
        Me.pr42.Text = "0"
        '
        'pl134
        '
        Me.pl134.AutoSize = True
        Me.pl134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl134.Location = New System.Drawing.Point(34, 188)
        Me.pl134.Name = "pl134"
        Me.pl134.Size = New System.Drawing.Size(78, 12)
        Me.pl134.TabIndex = 87
        Me.pl134.Tag = ""
        Me.pl134.Text = "γτ = τrd,a / τsd ="
        '
        'pl133
        '
        Me.pl133.AutoSize = True
        Me.pl133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl133.Location = New System.Drawing.Point(164, 173)
        Me.pl133.Name = "pl133"
        Me.pl133.Size = New System.Drawing.Size(25, 12)
        Me.pl133.TabIndex = 84
        Me.pl133.Tag = ""
        Me.pl133.Text = "MPa"
        '
        'pr41
        '
        Me.pr41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr41.Location = New System.Drawing.Point(118, 173)
        Me.pr41.Name = "pr41"
        Me.pr41.Size = New System.Drawing.Size(40, 13)
        Me.pr41.TabIndex = 83
        Me.pr41.Tag = ""
        Me.pr41.Text = "0"
        '
        'pl132
        '
        Me.pl132.AutoSize = True
        Me.pl132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl132.Location = New System.Drawing.Point(76, 173)
        Me.pl132.Name = "pl132"
        Me.pl132.Size = New System.Drawing.Size(36, 12)
        Me.pl132.TabIndex = 82
        Me.pl132.Tag = ""
        Me.pl132.Text = "τrd,a = "
        '
        'pl131
        '
        Me.pl131.AutoSize = True
        Me.pl131.Cursor = System.Windows.Forms.Cursors.Default
        Me.pl131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl131.Location = New System.Drawing.Point(6, 158)
        Me.pl131.Name = "pl131"
        Me.pl131.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pl131.Size = New System.Drawing.Size(224, 12)
        Me.pl131.TabIndex = 78
        Me.pl131.Tag = ""
        Me.pl131.Text = "τrd,a = 0,75 * τrd' + 1,5 * Asw * fyαd * sen α / ( s * u1 )"
        '
        'pl128
        '
        Me.pl128.AutoSize = True
        Me.pl128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl128.Location = New System.Drawing.Point(6, 128)
        Me.pl128.Name = "pl128"
        Me.pl128.Size = New System.Drawing.Size(142, 12)
        Me.pl128.TabIndex = 77
        Me.pl128.Tag = ""
        Me.pl128.Text = "τrd' = τrd  [con fck en vez de fcv]"
        '
        'pl127
        '
        Me.pl127.AutoSize = True
        Me.pl127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl127.Location = New System.Drawing.Point(3, 112)
        Me.pl127.Name = "pl127"
        Me.pl127.Size = New System.Drawing.Size(237, 12)
        Me.pl127.TabIndex = 74
        Me.pl127.Tag = ""
        Me.pl127.Text = "Con armadura de punzonamiento EHE (46.4.1)"
        '
        'pr38
        '
        Me.pr38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr38.Location = New System.Drawing.Point(118, 91)
        Me.pr38.Name = "pr38"
        Me.pr38.Size = New System.Drawing.Size(40, 13)
        Me.pr38.TabIndex = 73
        Me.pr38.Tag = ""
        Me.pr38.Text = "0"
        '
        'pr39
        '
        Me.pr39.AutoSize = True
        Me.pr39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr39.Location = New System.Drawing.Point(164, 91)
        Me.pr39.Name = "pr39"
        Me.pr39.Size = New System.Drawing.Size(115, 12)
        Me.pr39.TabIndex = 72
        Me.pr39.Tag = ""
        Me.pr39.Text = "No necesita armadura"
        '
        'pl122
        '
        Me.pl122.AutoSize = True
        Me.pl122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl122.Location = New System.Drawing.Point(163, 46)
        Me.pl122.Name = "pl122"
        Me.pl122.Size = New System.Drawing.Size(25, 12)
        Me.pl122.TabIndex = 71
        Me.pl122.Tag = ""
        Me.pl122.Text = "MPa"
        '
        'pr36
        '
        Me.pr36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr36.Location = New System.Drawing.Point(118, 46)
        Me.pr36.Name = "pr36"
        Me.pr36.Size = New System.Drawing.Size(40, 13)
        Me.pr36.TabIndex = 70
        Me.pr36.Tag = ""
        Me.pr36.Text = "0"
        '
        'pl121
        '
        Me.pl121.AutoSize = True
        Me.pl121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl121.Location = New System.Drawing.Point(65, 46)
        Me.pl121.Name = "pl121"
        Me.pl121.Size = New System.Drawing.Size(47, 12)
        Me.pl121.TabIndex = 69
        Me.pl121.Tag = ""
        Me.pl121.Text = "τrd,máx ="
        '
        'pl120
        '
        Me.pl120.AutoSize = True
        Me.pl120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl120.Location = New System.Drawing.Point(6, 31)
        Me.pl120.Name = "pl120"
        Me.pl120.Size = New System.Drawing.Size(234, 12)
        Me.pl120.TabIndex = 68
        Me.pl120.Tag = ""
        Me.pl120.Text = "τrd,máx = 0,18/γc * ξ * (100 * ρl * fcv) ^ (1/3) + 0,1 * σ'cd"
        '
        'pl126
        '
        Me.pl126.AutoSize = True
        Me.pl126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl126.Location = New System.Drawing.Point(42, 91)
        Me.pl126.Name = "pl126"
        Me.pl126.Size = New System.Drawing.Size(70, 12)
        Me.pl126.TabIndex = 53
        Me.pl126.Tag = ""
        Me.pl126.Text = "γτ = τrd / τsd ="
        '
        'pl119
        '
        Me.pl119.AutoSize = True
        Me.pl119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl119.Location = New System.Drawing.Point(6, 16)
        Me.pl119.Name = "pl119"
        Me.pl119.Size = New System.Drawing.Size(223, 12)
        Me.pl119.TabIndex = 44
        Me.pl119.Tag = ""
        Me.pl119.Text = "Sin armadura de punzonamiento (EHE 46.3)"
        '
        'pg05
        '
        Me.pg05.Controls.Add(Me.pl74)
        Me.pg05.Controls.Add(Me.pl112)
        Me.pg05.Controls.Add(Me.pl109)
        Me.pg05.Controls.Add(Me.pr30)
        Me.pg05.Controls.Add(Me.pr29)
        Me.pg05.Controls.Add(Me.pl105)
        Me.pg05.Controls.Add(Me.pl106)
        Me.pg05.Controls.Add(Me.pr26)
        Me.pg05.Controls.Add(Me.pr25)
        Me.pg05.Controls.Add(Me.pl101)
        Me.pg05.Controls.Add(Me.pl100)
        Me.pg05.Controls.Add(Me.pl89)
        Me.pg05.Controls.Add(Me.pr19)
        Me.pg05.Controls.Add(Me.pr18)
        Me.pg05.Controls.Add(Me.pl87)
        Me.pg05.Controls.Add(Me.pl88)
        Me.pg05.Controls.Add(Me.pr17)
        Me.pg05.Controls.Add(Me.pr16)
        Me.pg05.Controls.Add(Me.pl83)
        Me.pg05.Controls.Add(Me.pl82)
        Me.pg05.Controls.Add(Me.pl85)
        Me.pg05.Controls.Add(Me.pl86)
        Me.pg05.Controls.Add(Me.pr15)
        Me.pg05.Controls.Add(Me.pr14)
        Me.pg05.Controls.Add(Me.pl81)
        Me.pg05.Controls.Add(Me.pl80)
        Me.pg05.Controls.Add(Me.pl67)
        Me.pg05.Controls.Add(Me.pr07)
        Me.pg05.Controls.Add(Me.pr06)
        Me.pg05.Controls.Add(Me.pl66)
        Me.pg05.Controls.Add(Me.pr05)
        Me.pg05.Controls.Add(Me.pl62)
        Me.pg05.Controls.Add(Me.pl103)
        Me.pg05.Controls.Add(Me.pl102)
        Me.pg05.Controls.Add(Me.pr28)
        Me.pg05.Controls.Add(Me.pl107)
        Me.pg05.Controls.Add(Me.pr27)
        Me.pg05.Controls.Add(Me.pl108)
        Me.pg05.Controls.Add(Me.pl90)
        Me.pg05.Controls.Add(Me.pl69)
        Me.pg05.Controls.Add(Me.pl98)
        Me.pg05.Controls.Add(Me.pl110)
        Me.pg05.Controls.Add(Me.pl59)
        Me.pg05.Controls.Add(Me.pl111)
        Me.pg05.Controls.Add(Me.pl116)
        Me.pg05.Controls.Add(Me.pl104)
        Me.pg05.Controls.Add(Me.pl118)
        Me.pg05.Controls.Add(Me.pr32)
        Me.pg05.Controls.Add(Me.pr35)
        Me.pg05.Controls.Add(Me.pl115)
        Me.pg05.Controls.Add(Me.pr31)
        Me.pg05.Controls.Add(Me.pl114)
        Me.pg05.Controls.Add(Me.pr24)
        Me.pg05.Controls.Add(Me.pr21)
        Me.pg05.Controls.Add(Me.pl113)
        Me.pg05.Controls.Add(Me.pl99)
        Me.pg05.Controls.Add(Me.pl65)
        Me.pg05.Controls.Add(Me.pl117)
        Me.pg05.Controls.Add(Me.pr04)
        Me.pg05.Controls.Add(Me.pl61)
        Me.pg05.Controls.Add(Me.pl97)
        Me.pg05.Controls.Add(Me.pr20)
        Me.pg05.Controls.Add(Me.pl94)
        Me.pg05.Controls.Add(Me.pl93)
        Me.pg05.Controls.Add(Me.pl92)
        Me.pg05.Controls.Add(Me.pr53)
        Me.pg05.Controls.Add(Me.pl95)
        Me.pg05.Controls.Add(Me.pr52)
        Me.pg05.Controls.Add(Me.pl96)
        Me.pg05.Controls.Add(Me.pl84)
        Me.pg05.Controls.Add(Me.pr13)
        Me.pg05.Controls.Add(Me.pl79)
        Me.pg05.Controls.Add(Me.pr11)
        Me.pg05.Controls.Add(Me.pl78)
        Me.pg05.Controls.Add(Me.pr12)
        Me.pg05.Controls.Add(Me.pr09)
        Me.pg05.Controls.Add(Me.pr10)
        Me.pg05.Controls.Add(Me.pl71)
        Me.pg05.Controls.Add(Me.pl77)
        Me.pg05.Controls.Add(Me.pl75)
        Me.pg05.Controls.Add(Me.pl68)
        Me.pg05.Controls.Add(Me.pl72)
        Me.pg05.Controls.Add(Me.pr08)
        Me.pg05.Controls.Add(Me.pl70)
        Me.pg05.Controls.Add(Me.pl91)
        Me.pg05.Controls.Add(Me.pl64)
        Me.pg05.Controls.Add(Me.pl63)
        Me.pg05.Controls.Add(Me.pr03)
        Me.pg05.Controls.Add(Me.pl60)
        Me.pg05.Controls.Add(Me.pl76)
        Me.pg05.Controls.Add(Me.pl73)
        Me.pg05.Controls.Add(Me.pr23)
        Me.pg05.Controls.Add(Me.pr22)
        Me.pg05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pg05.Location = New System.Drawing.Point(325, 41)
        Me.pg05.Name = "pg05"
        Me.pg05.Size = New System.Drawing.Size(234, 602)
        Me.pg05.TabIndex = 104
        Me.pg05.TabStop = False
        Me.pg05.Text = "Cálculos"
        '
        'pl74
        '
        Me.pl74.AutoSize = True
        Me.pl74.Location = New System.Drawing.Point(63, 138)
        Me.pl74.Name = "pl74"
        Me.pl74.Size = New System.Drawing.Size(43, 13)
        Me.pl74.TabIndex = 34
        Me.pl74.Tag = ""
        Me.pl74.Text = "______"
        '
        'pl112
        '
        Me.pl112.AutoSize = True
        Me.pl112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl112.Location = New System.Drawing.Point(6, 522)
        Me.pl112.Name = "pl112"
        Me.pl112.Size = New System.Drawing.Size(208, 12)
        Me.pl112.TabIndex = 168
        Me.pl112.Tag = ""
        Me.pl112.Text = "Tensión tangencial nominal de cálculo (EHE 46.3):"
        '
        'pl109
        '
        Me.pl109.AutoSize = True
        Me.pl109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl109.Location = New System.Drawing.Point(174, 467)
        Me.pl109.Name = "pl109"
        Me.pl109.Size = New System.Drawing.Size(25, 12)
        Me.pl109.TabIndex = 167
        Me.pl109.Tag = ""
        Me.pl109.Text = "MPa"
        '
        'pr30
        '
        Me.pr30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr30.Location = New System.Drawing.Point(128, 467)
        Me.pr30.Name = "pr30"
        Me.pr30.Size = New System.Drawing.Size(40, 13)
        Me.pr30.TabIndex = 166
        Me.pr30.Tag = ""
        Me.pr30.Text = "0"
        '
        'pr29
        '
        Me.pr29.AutoSize = True
        Me.pr29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr29.Location = New System.Drawing.Point(0, 467)
        Me.pr29.Name = "pr29"
        Me.pr29.Size = New System.Drawing.Size(122, 12)
        Me.pr29.TabIndex = 165
        Me.pr29.Tag = ""
        Me.pr29.Text = "σ'cde = (σ'cdxe + σ'cdye) /2 ="
        Me.pr29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pl105
        '
        Me.pl105.AutoSize = True
        Me.pl105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl105.Location = New System.Drawing.Point(174, 408)
        Me.pl105.Name = "pl105"
        Me.pl105.Size = New System.Drawing.Size(13, 12)
        Me.pl105.TabIndex = 164
        Me.pl105.Tag = ""
        Me.pl105.Text = "m"
        '
        'pl106
        '
        Me.pl106.AutoSize = True
        Me.pl106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl106.Location = New System.Drawing.Point(174, 423)
        Me.pl106.Name = "pl106"
        Me.pl106.Size = New System.Drawing.Size(13, 12)
        Me.pl106.TabIndex = 163
        Me.pl106.Tag = ""
        Me.pl106.Text = "m"
        '
        'pr26
        '
        Me.pr26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr26.Location = New System.Drawing.Point(128, 423)
        Me.pr26.Name = "pr26"
        Me.pr26.Size = New System.Drawing.Size(40, 13)
        Me.pr26.TabIndex = 162
        Me.pr26.Tag = ""
        Me.pr26.Text = "0"
        '
        'pr25
        '
        Me.pr25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr25.Location = New System.Drawing.Point(128, 408)
        Me.pr25.Name = "pr25"
        Me.pr25.Size = New System.Drawing.Size(40, 13)
        Me.pr25.TabIndex = 161
        Me.pr25.Tag = ""
        Me.pr25.Text = "0"
        '
        'pl101
        '
        Me.pl101.AutoSize = True
        Me.pl101.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl101.Location = New System.Drawing.Point(93, 423)
        Me.pl101.Name = "pl101"
        Me.pl101.Size = New System.Drawing.Size(29, 12)
        Me.pl101.TabIndex = 160
        Me.pl101.Tag = ""
        Me.pl101.Text = " bye ="
        Me.pl101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.pl101, "Aunque en la EHE-08 los anchos bx y by están cambiados respecto a los del períme" & _
                "tro crítico," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "se ha considerado el mismo criterio.")
        '
        'pl100
        '
        Me.pl100.AutoSize = True
        Me.pl100.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl100.Location = New System.Drawing.Point(93, 408)
        Me.pl100.Name = "pl100"
        Me.pl100.Size = New System.Drawing.Size(29, 12)
        Me.pl100.TabIndex = 159
        Me.pl100.Tag = ""
        Me.pl100.Text = " bxe ="
        Me.pl100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.pl100, "Aunque en la EHE-08 los anchos bx y by están cambiados respecto a los del períme" & _
                "tro crítico," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "se ha considerado el mismo criterio.")
        '
        'pl89
        '
        Me.pl89.AutoSize = True
        Me.pl89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl89.Location = New System.Drawing.Point(174, 272)
        Me.pl89.Name = "pl89"
        Me.pl89.Size = New System.Drawing.Size(25, 12)
        Me.pl89.TabIndex = 158
        Me.pl89.Tag = ""
        Me.pl89.Text = "MPa"
        '
        'pr19
        '
        Me.pr19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr19.Location = New System.Drawing.Point(128, 272)
        Me.pr19.Name = "pr19"
        Me.pr19.Size = New System.Drawing.Size(40, 13)
        Me.pr19.TabIndex = 157
        Me.pr19.Tag = ""
        Me.pr19.Text = "0"
        '
        'pr18
        '
        Me.pr18.AutoSize = True
        Me.pr18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr18.Location = New System.Drawing.Point(13, 272)
        Me.pr18.Name = "pr18"
        Me.pr18.Size = New System.Drawing.Size(109, 12)
        Me.pr18.TabIndex = 156
        Me.pr18.Tag = ""
        Me.pr18.Text = "σ'cd = (σ'cdx + σ'cdy) / 2 ="
        Me.pr18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pl87
        '
        Me.pl87.AutoSize = True
        Me.pl87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl87.Location = New System.Drawing.Point(174, 242)
        Me.pl87.Name = "pl87"
        Me.pl87.Size = New System.Drawing.Size(25, 12)
        Me.pl87.TabIndex = 155
        Me.pl87.Tag = ""
        Me.pl87.Text = "MPa"
        '
        'pl88
        '
        Me.pl88.AutoSize = True
        Me.pl88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl88.Location = New System.Drawing.Point(174, 257)
        Me.pl88.Name = "pl88"
        Me.pl88.Size = New System.Drawing.Size(25, 12)
        Me.pl88.TabIndex = 154
        Me.pl88.Tag = ""
        Me.pl88.Text = "MPa"
        '
        'pr17
        '
        Me.pr17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr17.Location = New System.Drawing.Point(128, 257)
        Me.pr17.Name = "pr17"
        Me.pr17.Size = New System.Drawing.Size(40, 13)
        Me.pr17.TabIndex = 153
        Me.pr17.Tag = ""
        Me.pr17.Text = "0"
        '
        'pr16
        '
        Me.pr16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr16.Location = New System.Drawing.Point(128, 242)
        Me.pr16.Name = "pr16"
        Me.pr16.Size = New System.Drawing.Size(40, 13)
        Me.pr16.TabIndex = 152
        Me.pr16.Tag = ""
        Me.pr16.Text = "0"
        '
        'pl83
        '
        Me.pl83.AutoSize = True
        Me.pl83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl83.Location = New System.Drawing.Point(26, 257)
        Me.pl83.Name = "pl83"
        Me.pl83.Size = New System.Drawing.Size(96, 12)
    End Sub

#End Region

End Class
