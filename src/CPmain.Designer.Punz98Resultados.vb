Partial Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPunz98Resultados()
        '
        'Label164
        '
        Me.Label164.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(118, 303)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(40, 13)
        Me.Label164.TabIndex = 99
        Me.Label164.Tag = ""
        Me.Label164.Text = "0"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(67, 303)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(45, 12)
        Me.Label163.TabIndex = 98
        Me.Label163.Tag = ""
        Me.Label163.Text = "Vcu,ext ="
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(3, 286)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(218, 12)
        Me.Label162.TabIndex = 97
        Me.Label162.Tag = ""
        Me.Label162.Text = "Vcu,ext = 0.12 * ξ * (100 * ρ1e * Fck) ^ (1/3) *unef * d"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(164, 424)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(49, 12)
        Me.Label153.TabIndex = 96
        Me.Label153.Tag = ""
        Me.Label153.Text = "Correcta"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(9, 424)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(151, 12)
        Me.Label151.TabIndex = 94
        Me.Label151.Tag = ""
        Me.Label151.Text = "Distancia primer perímetro < 0.5 * d:"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(6, 391)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(193, 12)
        Me.Label150.TabIndex = 93
        Me.Label150.Tag = ""
        Me.Label150.Text = "Disposición de armaduras (EHE 46.5)"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(164, 409)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(49, 12)
        Me.Label149.TabIndex = 92
        Me.Label149.Tag = ""
        Me.Label149.Text = "Correcta"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(18, 408)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(140, 12)
        Me.Label148.TabIndex = 91
        Me.Label148.Tag = ""
        Me.Label148.Text = "Separación perímetros < 0.75 * d:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(3, 271)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(140, 12)
        Me.Label147.TabIndex = 90
        Me.Label147.Tag = ""
        Me.Label147.Text = "Zona exterior (EHE 46.3.2)"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(164, 248)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(43, 12)
        Me.Label146.TabIndex = 89
        Me.Label146.Tag = ""
        Me.Label146.Text = "Cumple"
        '
        'Label145
        '
        Me.Label145.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(118, 248)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(40, 13)
        Me.Label145.TabIndex = 88
        Me.Label145.Tag = ""
        Me.Label145.Text = "0"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(18, 248)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(94, 12)
        Me.Label144.TabIndex = 87
        Me.Label144.Tag = ""
        Me.Label144.Text = "γv = Vu2 / ( β * Fsd) ="
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(164, 232)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(17, 12)
        Me.Label100.TabIndex = 86
        Me.Label100.Tag = ""
        Me.Label100.Text = "kN"
        '
        'Label99
        '
        Me.Label99.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(118, 231)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 13)
        Me.Label99.TabIndex = 85
        Me.Label99.Tag = ""
        Me.Label99.Text = "0"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(164, 177)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(17, 12)
        Me.Label98.TabIndex = 84
        Me.Label98.Tag = ""
        Me.Label98.Text = "kN"
        '
        'Label97
        '
        Me.Label97.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(118, 177)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 13)
        Me.Label97.TabIndex = 83
        Me.Label97.Tag = ""
        Me.Label97.Text = "0"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(81, 177)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(31, 12)
        Me.Label96.TabIndex = 82
        Me.Label96.Tag = ""
        Me.Label96.Text = "Vsu = "
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(164, 213)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(17, 12)
        Me.Label95.TabIndex = 81
        Me.Label95.Tag = ""
        Me.Label95.Text = "kN"
        '
        'Label94
        '
        Me.Label94.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(118, 213)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(40, 13)
        Me.Label94.TabIndex = 80
        Me.Label94.Tag = ""
        Me.Label94.Text = "0"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(81, 213)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(31, 12)
        Me.Label93.TabIndex = 79
        Me.Label93.Tag = ""
        Me.Label93.Text = "Vcu = "
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label92.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(6, 196)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(258, 12)
        Me.Label92.TabIndex = 78
        Me.Label92.Tag = ""
        Me.Label92.Text = "Vcu = [0.10 * ξ * (100 * ρ1 * fck) ^(1/3) - 0.15 * σ'cd] * u1 * d *βc"
        Me.ToolTip1.SetToolTip(Me.Label92, "En esta fórmula las unidades no cuadran." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En coherencia con τrd, el resultado está multip" & _
        "licado por 1000.")
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(6, 159)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(240, 12)
        Me.Label91.TabIndex = 77
        Me.Label91.Tag = ""
        Me.Label91.Text = "Vsu = 0.9 * d * sen α * (cotg α + cotg θ ) * Σ (Asw /s) * fyαd"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(31, 231)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(81, 12)
        Me.Label90.TabIndex = 76
        Me.Label90.Tag = ""
        Me.Label90.Text = "Vu2 = Vcu + Vsu ="
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 141)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(90, 12)
        Me.Label89.TabIndex = 75
        Me.Label89.Tag = ""
        Me.Label89.Text = "(EHE 44.2.3.2.2)"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(3, 124)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(237, 12)
        Me.Label88.TabIndex = 74
        Me.Label88.Tag = ""
        Me.Label88.Text = "Con armadura de punzonamiento EHE (46.3.1)"
        '
        'Label87
        '
        Me.Label87.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(118, 92)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(40, 13)
        Me.Label87.TabIndex = 73
        Me.Label87.Tag = ""
        Me.Label87.Text = "0"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(164, 93)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(115, 12)
        Me.Label86.TabIndex = 72
        Me.Label86.Tag = ""
        Me.Label86.Text = "No necesita armadura"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(164, 74)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(25, 12)
        Me.Label85.TabIndex = 71
        Me.Label85.Tag = ""
        Me.Label85.Text = "MPa"
        '
        'Label84
        '
        Me.Label84.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(118, 74)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 13)
        Me.Label84.TabIndex = 70
        Me.Label84.Tag = ""
        Me.Label84.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(86, 74)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(26, 12)
        Me.Label47.TabIndex = 69
        Me.Label47.Tag = ""
        Me.Label47.Text = "τrd ="
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(3, 57)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(157, 12)
        Me.Label83.TabIndex = 68
        Me.Label83.Tag = ""
        Me.Label83.Text = "τrd = 0.12 * ξ * (100 * ρ1 * Fck) ^ (1/3)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(102, 35)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(10, 12)
        Me.Label82.TabIndex = 67
        Me.Label82.Tag = ""
        Me.Label82.Text = "="
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(164, 35)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 12)
        Me.Label81.TabIndex = 66
        Me.Label81.Tag = ""
        Me.Label81.Text = "MPa"
        '
        'Label80
        '
        Me.Label80.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(118, 35)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 13)
        Me.Label80.TabIndex = 65
        Me.Label80.Tag = ""
        Me.Label80.Text = "0"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(69, 43)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 12)
        Me.Label79.TabIndex = 56
        Me.Label79.Tag = ""
        Me.Label79.Text = "u1 * d"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(65, 29)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(36, 12)
        Me.Label77.TabIndex = 54
        Me.Label77.Tag = ""
        Me.Label77.Text = " β * Fsd"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(42, 93)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 12)
        Me.Label50.TabIndex = 53
        Me.Label50.Tag = ""
        Me.Label50.Text = "γτ = τrd / τsd ="
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(36, 35)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 12)
        Me.Label44.TabIndex = 47
        Me.Label44.Tag = ""
        Me.Label44.Text = "τsd ="
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(223, 12)
        Me.Label41.TabIndex = 44
        Me.Label41.Tag = ""
        Me.Label41.Text = "Sin armadura de punzonamiento (EHE 46.2)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(64, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 12)
        Me.Label78.TabIndex = 55
        Me.Label78.Tag = ""
        Me.Label78.Text = "______"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.Label188)
        Me.GroupBox5.Controls.Add(Me.Label187)
        Me.GroupBox5.Controls.Add(Me.Label186)
        Me.GroupBox5.Controls.Add(Me.Label185)
        Me.GroupBox5.Controls.Add(Me.Label184)
        Me.GroupBox5.Controls.Add(Me.Label183)
        Me.GroupBox5.Controls.Add(Me.Label179)
        Me.GroupBox5.Controls.Add(Me.Label178)
        Me.GroupBox5.Controls.Add(Me.Label177)
        Me.GroupBox5.Controls.Add(Me.Label176)
        Me.GroupBox5.Controls.Add(Me.Label160)
        Me.GroupBox5.Controls.Add(Me.Label159)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.Label141)
        Me.GroupBox5.Controls.Add(Me.Label140)
        Me.GroupBox5.Controls.Add(Me.Label139)
        Me.GroupBox5.Controls.Add(Me.Label138)
        Me.GroupBox5.Controls.Add(Me.Label137)
        Me.GroupBox5.Controls.Add(Me.Label134)
        Me.GroupBox5.Controls.Add(Me.Label133)
        Me.GroupBox5.Controls.Add(Me.Label132)
        Me.GroupBox5.Controls.Add(Me.Label131)
        Me.GroupBox5.Controls.Add(Me.Label130)
        Me.GroupBox5.Controls.Add(Me.Label129)
        Me.GroupBox5.Controls.Add(Me.Label128)
        Me.GroupBox5.Controls.Add(Me.Label127)
        Me.GroupBox5.Controls.Add(Me.Label126)
        Me.GroupBox5.Controls.Add(Me.Label124)
        Me.GroupBox5.Controls.Add(Me.Label123)
        Me.GroupBox5.Controls.Add(Me.Label122)
        Me.GroupBox5.Controls.Add(Me.Label121)
        Me.GroupBox5.Controls.Add(Me.Label120)
        Me.GroupBox5.Controls.Add(Me.Label119)
        Me.GroupBox5.Controls.Add(Me.Label118)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Label125)
        Me.GroupBox5.Controls.Add(Me.Label161)
        Me.GroupBox5.Controls.Add(Me.Label152)
        Me.GroupBox5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(325, 41)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(234, 613)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Cálculos"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(0, 436)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(122, 12)
        Me.Label26.TabIndex = 130
        Me.Label26.Tag = ""
        Me.Label26.Text = "Ancho total para Asy = bxe ="
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(0, 422)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(122, 12)
        Me.Label29.TabIndex = 129
        Me.Label29.Tag = ""
        Me.Label29.Text = "Ancho total para Asx = bye ="
        '
        'Label38
        '
        Me.Label38.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(128, 436)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 128
        Me.Label38.Tag = ""
        Me.Label38.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(174, 422)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 12)
        Me.Label54.TabIndex = 127
        Me.Label54.Tag = ""
        Me.Label54.Text = "m"
        '
        'Label55
        '
        Me.Label55.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(128, 422)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 126
        Me.Label55.Tag = ""
        Me.Label55.Text = "0"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(174, 436)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 12)
        Me.Label66.TabIndex = 125
        Me.Label66.Tag = ""
        Me.Label66.Text = "m"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(6, 408)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(166, 12)
        Me.Label70.TabIndex = 124
        Me.Label70.Tag = ""
        Me.Label70.Text = "Ancho para cuantías perímetro exterior:"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(6, 481)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(33, 12)
        Me.Label188.TabIndex = 123
        Me.Label188.Tag = ""
        Me.Label188.Text = "Bielas:"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(6, 341)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(92, 12)
        Me.Label187.TabIndex = 122
        Me.Label187.Tag = ""
        Me.Label187.Text = "Cuantías (EHE 46.2):"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(6, 91)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(51, 12)
        Me.Label186.TabIndex = 121
        Me.Label186.Tag = ""
        Me.Label186.Text = "Geometría:"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(6, 247)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(136, 12)
        Me.Label185.TabIndex = 120
        Me.Label185.Tag = ""
        Me.Label185.Text = "Perímetro exterior (EHE 46.3.2):"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(6, 304)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(140, 12)
        Me.Label184.TabIndex = 119
        Me.Label184.Tag = ""
        Me.Label184.Text = "Perímetro de soporte (EHE 46.4):"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(6, 16)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(52, 12)
        Me.Label183.TabIndex = 118
        Me.Label183.Tag = ""
        Me.Label183.Text = "Materiales:"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(174, 323)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(13, 12)
        Me.Label179.TabIndex = 117
        Me.Label179.Tag = ""
        Me.Label179.Text = "m"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(174, 283)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(13, 12)
        Me.Label178.TabIndex = 116
        Me.Label178.Tag = ""
        Me.Label178.Text = "m"
        '
        'Label177
        '
        Me.Label177.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(128, 323)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(40, 13)
        Me.Label177.TabIndex = 115
        Me.Label177.Tag = ""
        Me.Label177.Text = "0"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(48, 323)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(62, 12)
        Me.Label176.TabIndex = 114
        Me.Label176.Tag = ""
        Me.Label176.Text = " u0 = 2b + 2h ="
        '
        'Label160
        '
        Me.Label160.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(128, 284)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(40, 13)
        Me.Label160.TabIndex = 112
        Me.Label160.Tag = ""
        Me.Label160.Text = "0"
        '
        'Label159
        '
        Me.Label159.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(128, 264)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(40, 13)
        Me.Label159.TabIndex = 111
        Me.Label159.Tag = ""
        Me.Label159.Text = "0"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(24, 265)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(98, 12)
        Me.Label158.TabIndex = 110
        Me.Label158.Tag = ""
        Me.Label158.Text = "l = p + (t - 1) * s + 2 * d ="
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(27, 588)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(22, 12)
        Me.Label141.TabIndex = 108
        Me.Label141.Tag = ""
        Me.Label141.Text = "βc ="
        '
        'Label140
        '
        Me.Label140.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(128, 570)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(40, 15)
        Me.Label140.TabIndex = 107
        Me.Label140.Tag = ""
        Me.Label140.Text = "0"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(83, 570)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(39, 12)
        Me.Label139.TabIndex = 106
        Me.Label139.Tag = ""
        Me.Label139.Text = "Cotg θ ="
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(112, 588)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(10, 12)
        Me.Label138.TabIndex = 105
        Me.Label138.Tag = ""
        Me.Label138.Text = "="
        '
        'Label137
        '
        Me.Label137.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(128, 587)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(40, 13)
        Me.Label137.TabIndex = 103
        Me.Label137.Tag = ""
        Me.Label137.Text = "0"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(58, 584)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(53, 12)
        Me.Label134.TabIndex = 102
        Me.Label134.Tag = ""
        Me.Label134.Text = "2 * cotg θ -1"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(174, 553)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(8, 12)
        Me.Label133.TabIndex = 101
        Me.Label133.Tag = ""
        Me.Label133.Text = "º"
        '
        'Label132
        '
        Me.Label132.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(128, 553)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 13)
        Me.Label132.TabIndex = 100
        Me.Label132.Tag = ""
        Me.Label132.Text = "0"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(14, 553)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(108, 12)
        Me.Label131.TabIndex = 99
        Me.Label131.Tag = ""
        Me.Label131.Text = "Ángulo de referencia θe ="
        '
        'Label130
        '
        Me.Label130.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(128, 536)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 15)
        Me.Label130.TabIndex = 98
        Me.Label130.Tag = ""
        Me.Label130.Text = "0"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(174, 53)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(25, 12)
        Me.Label129.TabIndex = 97
        Me.Label129.Tag = ""
        Me.Label129.Text = "MPa"
        '
        'Label128
        '
        Me.Label128.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(128, 53)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(40, 13)
        Me.Label128.TabIndex = 96
        Me.Label128.Tag = ""
        Me.Label128.Text = "0"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label127.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(18, 53)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(104, 12)
        Me.Label127.TabIndex = 95
        Me.Label127.Tag = ""
        Me.Label127.Text = "fctm = 0.3 * (fck^(2/3)) ="
        Me.ToolTip1.SetToolTip(Me.Label127, "Resistencia a tracción del hormigón (EHE 39.1).")
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(78, 536)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(44, 12)
        Me.Label126.TabIndex = 94
        Me.Label126.Tag = ""
        Me.Label126.Text = "Cotg θe ="
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(41, 494)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(160, 12)
        Me.Label124.TabIndex = 92
        Me.Label124.Tag = ""
        Me.Label124.Text = "_______________________________"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(87, 517)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(46, 12)
        Me.Label123.TabIndex = 91
        Me.Label123.Tag = ""
        Me.Label123.Text = "fctm - σyd"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label121.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label120.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(174, 455)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(23, 12)
        Me.Label120.TabIndex = 88
        Me.Label120.Tag = ""
        Me.Label120.Text = "cm2"
        '
        'Label119
        '
        Me.Label119.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label118.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label69.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label67.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 374)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(117, 12)
        Me.Label67.TabIndex = 81
        Me.Label67.Tag = ""
        Me.Label67.Text = "Ancho total para Asx = by ="
        '
        'Label46
        '
        Me.Label46.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label73.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(174, 374)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(13, 12)
        Me.Label73.TabIndex = 79
        Me.Label73.Tag = ""
        Me.Label73.Text = "m"
        '
        'Label45
        '
        Me.Label45.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label68.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label65.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(174, 228)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 12)
        Me.Label65.TabIndex = 69
        Me.Label65.Tag = ""
        Me.Label65.Text = "m"
        '
        'Label53
        '
        Me.Label53.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(128, 228)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 13)
        Me.Label53.TabIndex = 68
        Me.Label53.Tag = ""
        Me.Label53.Text = "0"
        '
        'Label64
        '
        Me.Label64.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(48, 199)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 13)
        Me.Label64.TabIndex = 67
        Me.Label64.Tag = ""
        Me.Label64.Text = "0.3"
        '
        'Label60
        '
        Me.Label60.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(128, 208)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 13)
        Me.Label60.TabIndex = 65
        Me.Label60.Tag = ""
        Me.Label60.Text = "0"
        '
        'Label59
        '
        Me.Label59.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label61.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label62.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label58.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label57.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
