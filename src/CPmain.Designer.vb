Partial Class CPmain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InitializeComponentCreaControles()
        Me.InitializeComponentPunz08Resultados()
        Me.InitializeComponentPunz08Calculos()
        Me.InitializeComponentPunz98Armado()
        Me.InitializeComponentPunz98Resultados()
        Me.InitializeComponentPunz98Datos()
        Me.InitializeComponentCuantiasInferiorY()
        Me.InitializeComponentCuantiasSuperiorYInferiorX()
        Me.InitializeComponentDominios()
        Me.InitializeComponentFormulario()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentCreaControles()
        Me.components = New System.ComponentModel.Container
        Me.f_t00 = New System.Windows.Forms.TabControl
        Me.Punz08 = New System.Windows.Forms.TabPage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pc01 = New System.Windows.Forms.ComboBox
        Me.pc00 = New System.Windows.Forms.ComboBox
        Me.pg02 = New System.Windows.Forms.GroupBox
        Me.pb00 = New System.Windows.Forms.Button
        Me.pl27 = New System.Windows.Forms.Label
        Me.px07 = New System.Windows.Forms.TextBox
        Me.pl28 = New System.Windows.Forms.Label
        Me.pl00 = New System.Windows.Forms.Label
        Me.pl02 = New System.Windows.Forms.Label
        Me.pl01 = New System.Windows.Forms.Label
        Me.pg04 = New System.Windows.Forms.GroupBox
        Me.pl58 = New System.Windows.Forms.Label
        Me.pl57 = New System.Windows.Forms.Label
        Me.px19 = New System.Windows.Forms.TextBox
        Me.pl54 = New System.Windows.Forms.Label
        Me.pl53 = New System.Windows.Forms.Label
        Me.px18 = New System.Windows.Forms.TextBox
        Me.pr01 = New System.Windows.Forms.Label
        Me.pr02 = New System.Windows.Forms.Label
        Me.pl45 = New System.Windows.Forms.Label
        Me.pl40 = New System.Windows.Forms.Label
        Me.px13 = New System.Windows.Forms.TextBox
        Me.pl56 = New System.Windows.Forms.Label
        Me.pl55 = New System.Windows.Forms.Label
        Me.pb01 = New System.Windows.Forms.Button
        Me.pl52 = New System.Windows.Forms.Label
        Me.pl51 = New System.Windows.Forms.Label
        Me.pl50 = New System.Windows.Forms.Label
        Me.px17 = New System.Windows.Forms.TextBox
        Me.px16 = New System.Windows.Forms.TextBox
        Me.px15 = New System.Windows.Forms.TextBox
        Me.pl49 = New System.Windows.Forms.Label
        Me.pl46 = New System.Windows.Forms.Label
        Me.pl43 = New System.Windows.Forms.Label
        Me.pl41 = New System.Windows.Forms.Label
        Me.pl39 = New System.Windows.Forms.Label
        Me.px14 = New System.Windows.Forms.TextBox
        Me.px12 = New System.Windows.Forms.TextBox
        Me.px11 = New System.Windows.Forms.TextBox
        Me.pl38 = New System.Windows.Forms.Label
        Me.pl42 = New System.Windows.Forms.Label
        Me.pl37 = New System.Windows.Forms.Label
        Me.pc06 = New System.Windows.Forms.ComboBox
        Me.ph02 = New System.Windows.Forms.CheckBox
        Me.pl44 = New System.Windows.Forms.Label
        Me.pl47 = New System.Windows.Forms.Label
        Me.pl48 = New System.Windows.Forms.Label
        Me.pg06 = New System.Windows.Forms.GroupBox
        Me.pl130 = New System.Windows.Forms.Label
        Me.pr40 = New System.Windows.Forms.Label
        Me.pl129 = New System.Windows.Forms.Label
        Me.pl125 = New System.Windows.Forms.Label
        Me.pr37 = New System.Windows.Forms.Label
        Me.pl124 = New System.Windows.Forms.Label
        Me.pl123 = New System.Windows.Forms.Label
        Me.pr48 = New System.Windows.Forms.Label
        Me.pr49 = New System.Windows.Forms.Label
        Me.pl143 = New System.Windows.Forms.Label
        Me.pl142 = New System.Windows.Forms.Label
        Me.pr47 = New System.Windows.Forms.Label
        Me.pl141 = New System.Windows.Forms.Label
        Me.pl140 = New System.Windows.Forms.Label
        Me.pl138 = New System.Windows.Forms.Label
        Me.pr46 = New System.Windows.Forms.Label
        Me.pr45 = New System.Windows.Forms.Label
        Me.pl139 = New System.Windows.Forms.Label
        Me.pr44 = New System.Windows.Forms.Label
        Me.pl137 = New System.Windows.Forms.Label
        Me.pl136 = New System.Windows.Forms.Label
        Me.pr51 = New System.Windows.Forms.Label
        Me.pl146 = New System.Windows.Forms.Label
        Me.pl144 = New System.Windows.Forms.Label
        Me.pr50 = New System.Windows.Forms.Label
        Me.pl145 = New System.Windows.Forms.Label
        Me.pl135 = New System.Windows.Forms.Label
        Me.pr43 = New System.Windows.Forms.Label
        Me.pr42 = New System.Windows.Forms.Label
        Me.pl134 = New System.Windows.Forms.Label
        Me.pl133 = New System.Windows.Forms.Label
        Me.pr41 = New System.Windows.Forms.Label
        Me.pl132 = New System.Windows.Forms.Label
        Me.pl131 = New System.Windows.Forms.Label
        Me.pl128 = New System.Windows.Forms.Label
        Me.pl127 = New System.Windows.Forms.Label
        Me.pr38 = New System.Windows.Forms.Label
        Me.pr39 = New System.Windows.Forms.Label
        Me.pl122 = New System.Windows.Forms.Label
        Me.pr36 = New System.Windows.Forms.Label
        Me.pl121 = New System.Windows.Forms.Label
        Me.pl120 = New System.Windows.Forms.Label
        Me.pl126 = New System.Windows.Forms.Label
        Me.pl119 = New System.Windows.Forms.Label
        Me.pg05 = New System.Windows.Forms.GroupBox
        Me.pl74 = New System.Windows.Forms.Label
        Me.pl112 = New System.Windows.Forms.Label
        Me.pl109 = New System.Windows.Forms.Label
        Me.pr30 = New System.Windows.Forms.Label
        Me.pr29 = New System.Windows.Forms.Label
        Me.pl105 = New System.Windows.Forms.Label
        Me.pl106 = New System.Windows.Forms.Label
        Me.pr26 = New System.Windows.Forms.Label
        Me.pr25 = New System.Windows.Forms.Label
        Me.pl101 = New System.Windows.Forms.Label
        Me.pl100 = New System.Windows.Forms.Label
        Me.pl89 = New System.Windows.Forms.Label
        Me.pr19 = New System.Windows.Forms.Label
        Me.pr18 = New System.Windows.Forms.Label
        Me.pl87 = New System.Windows.Forms.Label
        Me.pl88 = New System.Windows.Forms.Label
        Me.pr17 = New System.Windows.Forms.Label
        Me.pr16 = New System.Windows.Forms.Label
        Me.pl83 = New System.Windows.Forms.Label
        Me.px05 = New System.Windows.Forms.TextBox
        Me.pl26 = New System.Windows.Forms.Label
        Me.px06 = New System.Windows.Forms.TextBox
        Me.pl20 = New System.Windows.Forms.Label
        Me.pl25 = New System.Windows.Forms.Label
        Me.pg00 = New System.Windows.Forms.GroupBox
        Me.pc03 = New System.Windows.Forms.ComboBox
        Me.pc02 = New System.Windows.Forms.ComboBox
        Me.ph00 = New System.Windows.Forms.CheckBox
        Me.pl04 = New System.Windows.Forms.Label
        Me.pl03 = New System.Windows.Forms.Label
        Me.pl10 = New System.Windows.Forms.Label
        Me.px00 = New System.Windows.Forms.TextBox
        Me.pl08 = New System.Windows.Forms.Label
        Me.pl07 = New System.Windows.Forms.Label
        Me.px01 = New System.Windows.Forms.TextBox
        Me.pl06 = New System.Windows.Forms.Label
        Me.pl09 = New System.Windows.Forms.Label
        Me.pl05 = New System.Windows.Forms.Label
        Me.pp00 = New System.Windows.Forms.PictureBox
        Me.pc07 = New System.Windows.Forms.ComboBox
        Me.px20 = New System.Windows.Forms.TextBox
        Me.px21 = New System.Windows.Forms.TextBox
        Me.Punz98 = New System.Windows.Forms.TabPage
        Me.p2c2 = New System.Windows.Forms.ComboBox
        Me.p2c1 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.P_tb08 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.P_tb10 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.p_cb3 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.P_tb04 = New System.Windows.Forms.TextBox
        Me.P_tb03 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.p_ln04 = New System.Windows.Forms.Label
        Me.p_ln03 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.P_tb05 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.P_tb06 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.P_tb07 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.p_cb4 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.p_ln02 = New System.Windows.Forms.Label
        Me.p_ln01 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.P_tb01 = New System.Windows.Forms.TextBox
        Me.p_cb2 = New System.Windows.Forms.ComboBox
        Me.p_cb1 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.P_tb02 = New System.Windows.Forms.TextBox
        Me.p_l03 = New System.Windows.Forms.Label
        Me.p_l02 = New System.Windows.Forms.Label
        Me.p_l01 = New System.Windows.Forms.Label
        Me.P2_Dib = New System.Windows.Forms.PictureBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Cuantías = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.cb03 = New System.Windows.Forms.Button
        Me.cb01 = New System.Windows.Forms.Button
        Me.cb02 = New System.Windows.Forms.Button
        Me.cb00 = New System.Windows.Forms.Button
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label196 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.Label291 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label293 = New System.Windows.Forms.Label
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label260 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.Label324 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label325 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label326 = New System.Windows.Forms.Label
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Dominios = New System.Windows.Forms.TabPage
        Me.Label395 = New System.Windows.Forms.Label
        Me.Label394 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.Label392 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label383 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label389 = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.Label391 = New System.Windows.Forms.Label
        Me.Dom_Dib2 = New System.Windows.Forms.PictureBox
        Me.Dom_dib = New System.Windows.Forms.PictureBox
        Me.fb00 = New System.Windows.Forms.Button
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Label582 = New System.Windows.Forms.Label
        Me.Label583 = New System.Windows.Forms.Label
        Me.Label584 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.Label585 = New System.Windows.Forms.Label
        Me.Label586 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label587 = New System.Windows.Forms.Label
        Me.Label588 = New System.Windows.Forms.Label
        Me.Label589 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip
        Me.Label371 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.soltapa = New System.Windows.Forms.Label
        Me.fb01 = New System.Windows.Forms.Button
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeCalcútilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArchivoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BorrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CálculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PunzonamientoEHE2008ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PunzonamientoEHE98ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CuantíasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeCalcútilesPinoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label181 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label364 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label359 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.fb02 = New System.Windows.Forms.Button
        Me.fb03 = New System.Windows.Forms.Button
        Me.fb04 = New System.Windows.Forms.Button
        Me.Label74 = New System.Windows.Forms.Label
        Me.pg03 = New System.Windows.Forms.GroupBox
        Me.pg01 = New System.Windows.Forms.GroupBox
        Me.pl82 = New System.Windows.Forms.Label
        Me.pl85 = New System.Windows.Forms.Label
        Me.pl86 = New System.Windows.Forms.Label
        Me.pr15 = New System.Windows.Forms.Label
        Me.pr14 = New System.Windows.Forms.Label
        Me.pl81 = New System.Windows.Forms.Label
        Me.pl80 = New System.Windows.Forms.Label
        Me.pl67 = New System.Windows.Forms.Label
        Me.pr07 = New System.Windows.Forms.Label
        Me.pr06 = New System.Windows.Forms.Label
        Me.pl66 = New System.Windows.Forms.Label
        Me.pr05 = New System.Windows.Forms.Label
        Me.pl62 = New System.Windows.Forms.Label
        Me.pl103 = New System.Windows.Forms.Label
        Me.pl102 = New System.Windows.Forms.Label
        Me.pr28 = New System.Windows.Forms.Label
        Me.pl107 = New System.Windows.Forms.Label
        Me.pr27 = New System.Windows.Forms.Label
        Me.pl108 = New System.Windows.Forms.Label
        Me.pl90 = New System.Windows.Forms.Label
        Me.pl69 = New System.Windows.Forms.Label
        Me.pl98 = New System.Windows.Forms.Label
        Me.pl110 = New System.Windows.Forms.Label
        Me.pl59 = New System.Windows.Forms.Label
        Me.pl111 = New System.Windows.Forms.Label
        Me.pl116 = New System.Windows.Forms.Label
        Me.pl104 = New System.Windows.Forms.Label
        Me.pl118 = New System.Windows.Forms.Label
        Me.pr32 = New System.Windows.Forms.Label
        Me.pr35 = New System.Windows.Forms.Label
        Me.pl115 = New System.Windows.Forms.Label
        Me.pr31 = New System.Windows.Forms.Label
        Me.pl114 = New System.Windows.Forms.Label
        Me.pr24 = New System.Windows.Forms.Label
        Me.pr21 = New System.Windows.Forms.Label
        Me.pl113 = New System.Windows.Forms.Label
        Me.pl99 = New System.Windows.Forms.Label
        Me.pl65 = New System.Windows.Forms.Label
        Me.pl117 = New System.Windows.Forms.Label
        Me.pr04 = New System.Windows.Forms.Label
        Me.pl61 = New System.Windows.Forms.Label
        Me.pl97 = New System.Windows.Forms.Label
        Me.pr20 = New System.Windows.Forms.Label
        Me.pl94 = New System.Windows.Forms.Label
        Me.pl93 = New System.Windows.Forms.Label
        Me.pl92 = New System.Windows.Forms.Label
        Me.pr53 = New System.Windows.Forms.Label
        Me.pl95 = New System.Windows.Forms.Label
        Me.pr52 = New System.Windows.Forms.Label
        Me.pl96 = New System.Windows.Forms.Label
        Me.pl84 = New System.Windows.Forms.Label
        Me.pr13 = New System.Windows.Forms.Label
        Me.pl79 = New System.Windows.Forms.Label
        Me.pr11 = New System.Windows.Forms.Label
        Me.pl78 = New System.Windows.Forms.Label
        Me.pr12 = New System.Windows.Forms.Label
        Me.pr09 = New System.Windows.Forms.Label
        Me.pr10 = New System.Windows.Forms.Label
        Me.pl71 = New System.Windows.Forms.Label
        Me.pl77 = New System.Windows.Forms.Label
        Me.pl75 = New System.Windows.Forms.Label
        Me.pl68 = New System.Windows.Forms.Label
        Me.pl72 = New System.Windows.Forms.Label
        Me.pr08 = New System.Windows.Forms.Label
        Me.pl70 = New System.Windows.Forms.Label
        Me.pl91 = New System.Windows.Forms.Label
        Me.pl64 = New System.Windows.Forms.Label
        Me.pl63 = New System.Windows.Forms.Label
        Me.pr03 = New System.Windows.Forms.Label
        Me.pl60 = New System.Windows.Forms.Label
        Me.pl76 = New System.Windows.Forms.Label
        Me.pl73 = New System.Windows.Forms.Label
        Me.pr23 = New System.Windows.Forms.Label
        Me.pr22 = New System.Windows.Forms.Label
        Me.pl36 = New System.Windows.Forms.Label
        Me.pr00 = New System.Windows.Forms.Label
        Me.pl35 = New System.Windows.Forms.Label
        Me.px09 = New System.Windows.Forms.TextBox
        Me.pl34 = New System.Windows.Forms.Label
        Me.pl32 = New System.Windows.Forms.Label
        Me.pl33 = New System.Windows.Forms.Label
        Me.pl31 = New System.Windows.Forms.Label
        Me.px08 = New System.Windows.Forms.TextBox
        Me.pl30 = New System.Windows.Forms.Label
        Me.px10 = New System.Windows.Forms.TextBox
        Me.pl29 = New System.Windows.Forms.Label
        Me.pc05 = New System.Windows.Forms.ComboBox
        Me.ph01 = New System.Windows.Forms.CheckBox
        Me.pc04 = New System.Windows.Forms.ComboBox
        Me.pl23 = New System.Windows.Forms.Label
        Me.pl22 = New System.Windows.Forms.Label
        Me.pl21 = New System.Windows.Forms.Label
        Me.px03 = New System.Windows.Forms.TextBox
        Me.px02 = New System.Windows.Forms.TextBox
        Me.pl15 = New System.Windows.Forms.Label
        Me.pl14 = New System.Windows.Forms.Label
        Me.pl13 = New System.Windows.Forms.Label
        Me.pl11 = New System.Windows.Forms.Label
        Me.pl12 = New System.Windows.Forms.Label
        Me.pl24 = New System.Windows.Forms.Label
        Me.pl17 = New System.Windows.Forms.Label
        Me.px04 = New System.Windows.Forms.TextBox
        Me.pl18 = New System.Windows.Forms.Label
        Me.pl16 = New System.Windows.Forms.Label
        Me.pl19 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label209 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label210 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label211 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.f_t00.SuspendLayout()
        Me.Punz08.SuspendLayout()
        Me.pg02.SuspendLayout()
        Me.pg04.SuspendLayout()
        Me.pg06.SuspendLayout()
        Me.pg05.SuspendLayout()
        Me.pg03.SuspendLayout()
        Me.pg01.SuspendLayout()
        Me.pg00.SuspendLayout()
        CType(Me.pp00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Punz98.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.P2_Dib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cuantías.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Dominios.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.Dom_Dib2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dom_dib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.SuspendLayout()
        '
        'f_t00
        '
        Me.f_t00.Controls.Add(Me.Punz08)
        Me.f_t00.Controls.Add(Me.Punz98)
        Me.f_t00.Controls.Add(Me.Cuantías)
        Me.f_t00.Controls.Add(Me.Dominios)
        Me.f_t00.Location = New System.Drawing.Point(12, 27)
        Me.f_t00.Name = "f_t00"
        Me.f_t00.SelectedIndex = 0
        Me.f_t00.Size = New System.Drawing.Size(868, 685)
        Me.f_t00.TabIndex = 0
        '
        'Punz08
        '
        Me.Punz08.Controls.Add(Me.pc01)
        Me.Punz08.Controls.Add(Me.pc00)
        Me.Punz08.Controls.Add(Me.pg02)
        Me.Punz08.Controls.Add(Me.pl00)
        Me.Punz08.Controls.Add(Me.pl02)
        Me.Punz08.Controls.Add(Me.pl01)
        Me.Punz08.Controls.Add(Me.pg04)
        Me.Punz08.Controls.Add(Me.pg06)
        Me.Punz08.Controls.Add(Me.pg05)
        Me.Punz08.Controls.Add(Me.pg03)
        Me.Punz08.Controls.Add(Me.pg01)
        Me.Punz08.Controls.Add(Me.pg00)
        Me.Punz08.Controls.Add(Me.pp00)
        Me.Punz08.Controls.Add(Me.pc07)
        Me.Punz08.Controls.Add(Me.px21)
        Me.Punz08.Controls.Add(Me.px20)
        Me.Punz08.Cursor = System.Windows.Forms.Cursors.Default
        Me.Punz08.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Punz08.Location = New System.Drawing.Point(4, 22)
        Me.Punz08.Name = "Punz08"
        Me.Punz08.Padding = New System.Windows.Forms.Padding(3)
        Me.Punz08.Size = New System.Drawing.Size(860, 659)
        Me.Punz08.TabIndex = 3
        Me.Punz08.Text = "Punzonamiento EHE-08"
        Me.Punz08.UseVisualStyleBackColor = True
        '
        'pc01
        '
        Me.pc01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc01.FormattingEnabled = True
        Me.pc01.Location = New System.Drawing.Point(391, 21)
        Me.pc01.Name = "pc01"
        Me.pc01.Size = New System.Drawing.Size(457, 21)
        Me.pc01.Sorted = True
        Me.pc01.TabIndex = 3
        '
        'pc00
        '
        Me.pc00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc00.FormattingEnabled = True
        Me.pc00.Location = New System.Drawing.Point(78, 21)
        Me.pc00.Name = "pc00"
        Me.pc00.Size = New System.Drawing.Size(241, 21)
        Me.pc00.Sorted = True
        Me.pc00.TabIndex = 2
        Me.pc00.Text = "Ejemplo"
        '
        'pg02
        '
        Me.pg02.Controls.Add(Me.pb00)
        Me.pg02.Controls.Add(Me.pl27)
        Me.pg02.Controls.Add(Me.px07)
        Me.pg02.Controls.Add(Me.pl28)
        Me.pg02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pg02.Location = New System.Drawing.Point(6, 280)
        Me.pg02.Name = "pg02"
        Me.pg02.Size = New System.Drawing.Size(313, 50)
        Me.pg02.TabIndex = 111
        Me.pg02.TabStop = False
        Me.pg02.Text = "Armado de tracción en forjado"
        '
        'pb00
        '
        Me.pb00.Cursor = System.Windows.Forms.Cursors.Help
        Me.pb00.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pb00.Location = New System.Drawing.Point(260, 17)
        Me.pb00.Name = "pb00"
        Me.pb00.Size = New System.Drawing.Size(47, 20)
        Me.pb00.TabIndex = 23
        Me.pb00.Text = "Calcular"
        Me.ToolTip1.SetToolTip(Me.pb00, "Calculador de cuantías: únicamente se considera el armado superior.")
        Me.pb00.UseVisualStyleBackColor = True
        '
        'pl27
        '
        Me.pl27.AutoSize = True
        Me.pl27.Cursor = System.Windows.Forms.Cursors.Help
        Me.pl27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl27.Location = New System.Drawing.Point(9, 21)
        Me.pl27.Name = "pl27"
        Me.pl27.Size = New System.Drawing.Size(99, 12)
        Me.pl27.TabIndex = 24
        Me.pl27.Tag = ""
        Me.pl27.Text = "Cuantía en tracción ρl:"
        Me.ToolTip1.SetToolTip(Me.pl27, "Introducir únicamente la cuantía anclada de tracción en ambas direcciones, en los" & _
        " ámbitos by y bx.")
        '
        'px07
        '
        Me.px07.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px07.Location = New System.Drawing.Point(114, 18)
        Me.px07.Name = "px07"
        Me.px07.Size = New System.Drawing.Size(42, 18)
        Me.px07.TabIndex = 22
        Me.px07.Text = "3,1280"
        '
        'pl28
        '
        Me.pl28.AutoSize = True
        Me.pl28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl28.Location = New System.Drawing.Point(162, 21)
        Me.pl28.Name = "pl28"
        Me.pl28.Size = New System.Drawing.Size(54, 12)
        Me.pl28.TabIndex = 27
        Me.pl28.Tag = ""
        Me.pl28.Text = "‰ ( ≤ 20 ‰)"
        '
        'pl00
        '
        Me.pl00.AutoSize = True
        Me.pl00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl00.Location = New System.Drawing.Point(6, 5)
        Me.pl00.Name = "pl00"
        Me.pl00.Size = New System.Drawing.Size(345, 13)
        Me.pl00.TabIndex = 16
        Me.pl00.Text = "Cálculo y armado de punzonamiento según EHE-08 (art. 46)"
        '
        'pl02
        '
        Me.pl02.AutoSize = True
        Me.pl02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl02.Location = New System.Drawing.Point(325, 24)
        Me.pl02.Name = "pl02"
        Me.pl02.Size = New System.Drawing.Size(63, 13)
        Me.pl02.TabIndex = 15
        Me.pl02.Text = "Elemento:"
        '
        'pl01
        '
        Me.pl01.AutoSize = True
        Me.pl01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl01.Location = New System.Drawing.Point(11, 24)
        Me.pl01.Name = "pl01"
        Me.pl01.Size = New System.Drawing.Size(61, 13)
        Me.pl01.TabIndex = 14
        Me.pl01.Text = "Proyecto:"
        '
        'pg04
        '
        Me.pg04.Controls.Add(Me.pl58)
        Me.pg04.Controls.Add(Me.pl57)
        Me.pg04.Controls.Add(Me.px19)
        Me.pg04.Controls.Add(Me.pl54)
        Me.pg04.Controls.Add(Me.pl53)
        Me.pg04.Controls.Add(Me.px18)
        Me.pg04.Controls.Add(Me.pr01)
        Me.pg04.Controls.Add(Me.pr02)
        Me.pg04.Controls.Add(Me.pl45)
        Me.pg04.Controls.Add(Me.pl40)
        Me.pg04.Controls.Add(Me.px13)
        Me.pg04.Controls.Add(Me.pl56)
        Me.pg04.Controls.Add(Me.pl55)
        Me.pg04.Controls.Add(Me.pb01)
        Me.pg04.Controls.Add(Me.pl52)
        Me.pg04.Controls.Add(Me.pl51)
        Me.pg04.Controls.Add(Me.pl50)
        Me.pg04.Controls.Add(Me.px17)
        Me.pg04.Controls.Add(Me.px16)
        Me.pg04.Controls.Add(Me.px15)
        Me.pg04.Controls.Add(Me.pl49)
        Me.pg04.Controls.Add(Me.pl46)
        Me.pg04.Controls.Add(Me.pl43)
        Me.pg04.Controls.Add(Me.pl41)
        Me.pg04.Controls.Add(Me.pl39)
        Me.pg04.Controls.Add(Me.px14)
        Me.pg04.Controls.Add(Me.px12)
        Me.pg04.Controls.Add(Me.px11)
        Me.pg04.Controls.Add(Me.pl38)
        Me.pg04.Controls.Add(Me.pl42)
        Me.pg04.Controls.Add(Me.pl37)
        Me.pg04.Controls.Add(Me.pc06)
        Me.pg04.Controls.Add(Me.ph02)
        Me.pg04.Controls.Add(Me.pl44)
        Me.pg04.Controls.Add(Me.pl47)
        Me.pg04.Controls.Add(Me.pl48)
        Me.pg04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pg04.Location = New System.Drawing.Point(6, 417)
        Me.pg04.Name = "pg04"
        Me.pg04.Size = New System.Drawing.Size(313, 226)
        Me.pg04.TabIndex = 113
        Me.pg04.TabStop = False
        Me.pg04.Text = "Armado de punzonamiento"
        '
        'pl58
        '
        Me.pl58.AutoSize = True
        Me.pl58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl58.Location = New System.Drawing.Point(164, 193)
        Me.pl58.Name = "pl58"
        Me.pl58.Size = New System.Drawing.Size(71, 12)
        Me.pl58.TabIndex = 105
        Me.pl58.Tag = ""
        Me.pl58.Text = "kN (Dirección x)"
        '
        'pl57
        '
        Me.pl57.AutoSize = True
        Me.pl57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl57.Location = New System.Drawing.Point(2, 193)
        Me.pl57.Name = "pl57"
        Me.pl57.Size = New System.Drawing.Size(108, 12)
        Me.pl57.TabIndex = 104
        Me.pl57.Tag = ""
        Me.pl57.Text = "Fuerza longitudinal Ndye:"
        '
        'px19
        '
        Me.px19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px19.Location = New System.Drawing.Point(116, 190)
        Me.px19.Name = "px19"
        Me.px19.Size = New System.Drawing.Size(42, 18)
        Me.px19.TabIndex = 33
        Me.px19.Text = "0"
        '
        'pl54
        '
        Me.pl54.AutoSize = True
        Me.pl54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl54.Location = New System.Drawing.Point(164, 176)
        Me.pl54.Name = "pl54"
        Me.pl54.Size = New System.Drawing.Size(71, 12)
        Me.pl54.TabIndex = 103
        Me.pl54.Tag = ""
        Me.pl54.Text = "kN (Dirección y)"
        '
        'pl53
        '
        Me.pl53.AutoSize = True
        Me.pl53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl53.Location = New System.Drawing.Point(2, 176)
        Me.pl53.Name = "pl53"
        Me.pl53.Size = New System.Drawing.Size(108, 12)
        Me.pl53.TabIndex = 102
        Me.pl53.Tag = ""
        Me.pl53.Text = "Fuerza longitudinal Ndxe:"
        '
        'px18
        '
        Me.px18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.px18.Location = New System.Drawing.Point(116, 173)
        Me.px18.Name = "px18"
        Me.px18.Size = New System.Drawing.Size(42, 18)
        Me.px18.TabIndex = 32
        Me.px18.Text = "0"
        '
        'pr01
        '
        Me.pr01.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr01.Location = New System.Drawing.Point(245, 58)
        Me.pr01.Name = "pr01"
        Me.pr01.Size = New System.Drawing.Size(40, 13)
        Me.pr01.TabIndex = 99
        Me.pr01.Tag = ""
        Me.pr01.Text = "0"
        '
        'pr02
        '
        Me.pr02.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr02.Location = New System.Drawing.Point(246, 75)
        Me.pr02.Name = "pr02"
        Me.pr02.Size = New System.Drawing.Size(40, 13)
        Me.pr02.TabIndex = 98
        Me.pr02.Tag = ""
        Me.pr02.Text = "0"
        '
        'pl45
        '
        Me.pl45.AutoSize = True
        Me.pl45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl45.Location = New System.Drawing.Point(164, 75)
        Me.pl45.Name = "pl45"
        Me.pl45.Size = New System.Drawing.Size(18, 12)
    End Sub
End Class
