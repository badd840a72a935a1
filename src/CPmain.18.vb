Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    Private Sub C_Calcula()
        Dim elemv(6), elemw(6) As Object
        Dim validos(6), validow(6) As Object
        Dim elemx(8), elemy(8) As Object
        Dim validox(8), validoy(8) As Object

        elemv(0) = nval(TextBox25.Text) 'v1
        elemv(1) = nval(ComboBox11.Text)  'v2
        elemv(2) = nval(TextBox13.Text)  'v3
        elemv(3) = nval(TextBox24.Text)  'v4
        elemv(4) = nval(ComboBox12.Text)  'v5
        elemv(5) = nval(TextBox14.Text)  'v6

        elemw(0) = nval(TextBox30.Text)   'v7
        elemw(1) = nval(ComboBox7.Text) 'v8
        elemw(2) = nval(TextBox18.Text) 'v9

        elemw(3) = nval(TextBox31.Text) 'v10
        elemw(4) = nval(ComboBox8.Text) 'v11
        elemw(5) = nval(TextBox19.Text) 'v12

        validos(0) = nval(TextBox46.Text)  'm1
        validos(1) = nval(ComboBox21.Text)  'm2
        validos(2) = nval(TextBox40.Text)  'm3
        validos(3) = nval(TextBox47.Text)  'm4
        validos(4) = nval(ComboBox22.Text)  'm5
        validos(5) = nval(TextBox41.Text)  'm6

        validow(0) = nval(TextBox38.Text)   'm7
        validow(1) = nval(ComboBox15.Text) 'm8
        validow(2) = nval(TextBox32.Text) 'm9

        validow(3) = nval(TextBox39.Text) 'm10
        validow(4) = nval(ComboBox16.Text) 'm11
        validow(5) = nval(TextBox33.Text) 'm12

        elemx(0) = nval(TextBox20.Text)  'x1
        elemx(1) = nval(ComboBox4.Text)  'x2
        elemx(2) = nval(TextBox15.Text)  'x3
        elemx(3) = nval(ComboBox3.Text)  'x4
        elemx(4) = nval(TextBox16.Text)  'x5
        elemx(5) = nval(ComboBox5.Text)  'x6
        elemx(6) = nval(TextBox23.Text)  'x7
        elemx(7) = nval(ComboBox6.Text)  'x8

        elemy(0) = nval(TextBox26.Text)  'y1
        elemy(1) = nval(ComboBox9.Text)   'y2
        elemy(2) = nval(TextBox27.Text)  'y3
        elemy(3) = nval(ComboBox10.Text)  'y4
        elemy(4) = nval(TextBox28.Text)  'y5
        elemy(5) = nval(ComboBox13.Text)   'y6
        elemy(6) = nval(TextBox29.Text)    'y7
        elemy(7) = nval(ComboBox14.Text)   'y8

        validox(0) = nval(TextBox42.Text)  'w1
        validox(1) = nval(ComboBox23.Text)    'w2
        validox(2) = nval(TextBox43.Text)  'w3
        validox(3) = nval(ComboBox24.Text)    'w4
        validox(4) = nval(TextBox44.Text)  'w5
        validox(5) = nval(ComboBox25.Text)    'w6
        validox(6) = nval(TextBox45.Text)  'w7
        validox(7) = nval(ComboBox26.Text)    'w8

        validoy(0) = nval(TextBox34.Text)    'z1
        validoy(1) = nval(ComboBox17.Text)   'z2
        validoy(2) = nval(TextBox35.Text)  'z3
        validoy(3) = nval(ComboBox18.Text)   'z4
        validoy(4) = nval(TextBox36.Text)    'z5
        validoy(5) = nval(ComboBox19.Text)   'z6
        validoy(6) = nval(TextBox37.Text)    'z7
        validoy(7) = nval(ComboBox20.Text)    'z8

        Dim Pz17aril As Object = nval(TextBox49.Text)   'ew18
        Dim pzam_Ch2g8 As Object = nval(TextBox17.Text)    'ex6
        Dim pzam_wch2 As Object = nval(ComboBox27.Text)  'ey6
        Dim Pz19tcla As Object = nval(TextBox22.Text)  'f1
        Dim pzam_Ch2g7 As Object = nval(TextBox21.Text)  'f2

        Dim PzamVh2 As Object  'f3
        Dim PzamSh2 As Object  'f4
        Dim CpleVh2 As Object  'e6
        Dim CpleSh2 As Object  'e5
        Dim PzamVv1 As Object(), PzamSv1 As Object()  'x6,7,8
        Dim CpleVh1 As Object(), CpleSh1 As Object()  'y6,7,8

        Dim Pz04b As Object()   'c6,7,8
        Dim Pz09tb As Object()  'd6,7,8
        Dim Cp02a As Object()  'a6,7,8
        Dim Cp03b As Object()  'b6,7,8

        ReDim Pz04b(2), Pz09tb(2), Cp02a(2), Cp03b(2)

        ReDim PzamVv1(4), PzamSv1(4), CpleVh1(4), CpleSh1(4)

        ' pi*(d/20)^2 is the area of one bar of diameter d, since d/20 is half of d/10. For d = 12
        ' the area is 1.131. With 1 in elemv(0), a factor of 1 and a spacing of 20, the result is
        ' 1.131*100/20 = 5.65.
        Pz04b(0) = pi * ((elemv(1) / 20) ^ 2) * elemv(0) * pzam_Ch2g7 * 100 / elemv(2)
        Label197.Text = Pz04b(0)
        Pz04b(1) = pi * ((elemv(4) / 20) ^ 2) * elemv(3) * pzam_Ch2g7 * 100 / elemv(5)
        Label202.Text = Pz04b(1)
        Pz09tb(0) = pi * ((elemw(1) / 20) ^ 2) * elemw(0) * Pz19tcla * 100 / elemw(2)
        Label251.Text = Pz09tb(0)
        Pz09tb(1) = pi * ((elemw(4) / 20) ^ 2) * elemw(3) * Pz19tcla * 100 / elemw(5)
        Label249.Text = Pz09tb(1)
        Cp02a(0) = pi * ((validos(1) / 20) ^ 2) * validos(0) * pzam_Ch2g7 * 100 / validos(2)
        Label317.Text = Cp02a(0)
        Cp02a(1) = pi * ((validos(4) / 20) ^ 2) * validos(3) * pzam_Ch2g7 * 100 / validos(5)
        Label315.Text = Cp02a(1)
        Cp03b(0) = pi * ((validow(1) / 20) ^ 2) * validow(0) * Pz19tcla * 100 / validow(2)
        Label284.Text = Cp03b(0)
        Cp03b(1) = pi * ((validow(4) / 20) ^ 2) * validow(3) * Pz19tcla * 100 / validow(5)
        Label282.Text = Cp03b(1)
        ' Terms for the second layer have no spacing or factor, so they add a plain bar area to
        ' the sum.
        PzamVv1(0) = (pi * ((elemx(1) / 20) ^ 2) * elemx(0))
        Label216.Text = PzamVv1(0)
        PzamVv1(1) = (pi * ((elemx(3) / 20) ^ 2) * elemx(2))
        Label204.Text = PzamVv1(1)
        PzamVv1(2) = (pi * ((elemx(5) / 20) ^ 2) * elemx(4))
        Label220.Text = PzamVv1(2)
        PzamVv1(3) = (pi * ((elemx(7) / 20) ^ 2) * elemx(6))
        Label218.Text = PzamVv1(3)
        PzamSv1(0) = (pi * ((elemy(1) / 20) ^ 2) * elemy(0))
        Label247.Text = PzamSv1(0)
        PzamSv1(1) = (pi * ((elemy(3) / 20) ^ 2) * elemy(2))
        Label245.Text = PzamSv1(1)
        PzamSv1(2) = (pi * ((elemy(5) / 20) ^ 2) * elemy(4))
        Label243.Text = PzamSv1(2)
        PzamSv1(3) = (pi * ((elemy(7) / 20) ^ 2) * elemy(6))
        Label241.Text = PzamSv1(3)
        CpleVh1(0) = (pi * ((validox(1) / 20) ^ 2) * validox(0))

        Label313.Text = CpleVh1(0)
        CpleVh1(1) = (pi * ((validox(3) / 20) ^ 2) * validox(2))
        Label311.Text = CpleVh1(1)
        CpleVh1(2) = (pi * ((validox(5) / 20) ^ 2) * validox(4))
        Label309.Text = CpleVh1(2)
        CpleVh1(3) = (pi * ((validox(7) / 20) ^ 2) * validox(6))
        Label307.Text = CpleVh1(3)
        CpleSh1(0) = (pi * ((validoy(1) / 20) ^ 2) * validoy(0))
        Label280.Text = CpleSh1(0)
        CpleSh1(1) = (pi * ((validoy(3) / 20) ^ 2) * validoy(2))
        Label278.Text = CpleSh1(1)
        CpleSh1(2) = (pi * ((validoy(5) / 20) ^ 2) * validoy(4))
        Label276.Text = CpleSh1(2)
        CpleSh1(3) = (pi * ((validoy(7) / 20) ^ 2) * validoy(6))
        Label274.Text = CpleSh1(3)
        ' Each direction total is the two spaced terms plus the four plain bar terms.
        PzamVh2 = Pz04b(0) + Pz04b(1) + PzamVv1(0) + PzamVv1(1) + PzamVv1(2) + PzamVv1(3)
        Label229.Text = PzamVh2
        PzamSh2 = Pz09tb(0) + Pz09tb(1) + PzamSv1(0) + PzamSv1(1) + PzamSv1(2) + PzamSv1(3)
        Label232.Text = PzamSh2
        CpleVh2 = Cp02a(0) + Cp02a(1) + CpleVh1(0) + CpleVh1(1) + CpleVh1(2) + CpleVh1(3)
        Label298.Text = CpleVh2
        CpleSh2 = Cp03b(0) + Cp03b(1) + CpleSh1(0) + CpleSh1(1) + CpleSh1(2) + CpleSh1(3)
        Label265.Text = CpleSh2


        ' Effective depth is the value in TextBox49 minus the values in TextBox17 and ComboBox27,
        ' each divided by 1000. A negative result is clamped to zero so a negative depth is never
        ' shown or used.
        Dim pzam_Hv As Object = Pz17aril - pzam_Ch2g8 / 1000 - pzam_wch2 / 1000
        If pzam_Hv < 0 Then pzam_Hv = 0
        Label354.Text = pzam_Hv


        ' The ratio is area / (factor * depth * 10), using the same factor as the first-layer
        ' terms. An area of 5.65 with factor 1 and depth 0.15 gives 5.65/1.5 = 3.77.
        Dim pzam_za As Object = PzamVh2 / (pzam_Ch2g7 * pzam_Hv * 10)
        Label267.Text = pzam_za
        Dim pzam_zs As Object = PzamSh2 / (Pz19tcla * pzam_Hv * 10)
        Label235.Text = pzam_zs
        ' The combined ratio is the geometric mean of the two directions. With za = 0.4 and zs =
        ' 0.9, it is sqrt(0.36) = 0.6.
        Dim pzam_Qs As Object = (pzam_za * pzam_zs) ^ 0.5 'Raizegulada
        Label234.Text = pzam_Qs
        Label71.Text = pzam_Qs

        Dim cple_za As Object = CpleVh2 / (pzam_Ch2g7 * pzam_Hv * 10)
        Label336.Text = cple_za
        Dim cple_zs As Object = CpleSh2 / (Pz19tcla * pzam_Hv * 10)
        Label335.Text = cple_zs
        Dim cple_Qs As Object = (cple_za * cple_zs) ^ 0.5 'Raizegulada
        Label334.Text = cple_Qs

        ' The total ratio sums the areas before dividing, so it is not the sum of the zone and
        ' second-block ratios.
        Dim total_za As Object = (PzamVh2 + CpleVh2) / (pzam_Ch2g7 * pzam_Hv * 10)
        Label360.Text = total_za
        Dim total_zs As Object = (PzamSh2 + CpleSh2) / (Pz19tcla * pzam_Hv * 10)
        Label350.Text = total_zs
        Dim total_Qs As Object = (total_za * total_zs) ^ 0.5 'Raizegulada
        Label346.Text = total_Qs
        Label72.Text = total_Qs

    End Sub

    Private Sub c_Superior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb00.Click
        cb00.Visible = False
        cb01.Visible = False
        Label71.Visible = False
        nEnciendeSolapas()
        ' A temp value of "p08" sends the result to the Punz08 tab. Any other value, including an
        ' empty one, goes to Punz98.
        If temp = "p08" Then
            f_t00.SelectedTab = Punz08
            ' The tab receives the zone ratio text shown in Label234, not a recalculated value.
            ' C_Calcula must have run first, or stale text is passed.
            px07.Text = Label234.Text
        Else
            f_t00.SelectedTab = Punz98
            P_tb08.Text = Label234.Text

        End If
    End Sub

    Private Sub C_Total_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb02.Click
        cb02.Visible = False
        cb03.Visible = False
        Label72.Visible = False
        nEnciendeSolapas()
        If temp = "p08" Then
            f_t00.SelectedTab = Punz08
            ' Label346 holds the total ratio. This handler passes it to the field that matches the
            ' chosen tab.
            px17.Text = Label346.Text
        Else
            f_t00.SelectedTab = Punz98
            TextBox7.Text = Label346.Text

        End If
    End Sub

    ''' <summary>
    ''' This handler serves both cancel buttons. It hides all four buttons and both result labels
    ''' and passes nothing back.
    ''' </summary>
    Private Sub CuantiasCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb01.Click, cb03.Click
        cb00.Visible = False
        cb01.Visible = False
        cb02.Visible = False
        cb03.Visible = False
        Label71.Visible = False
        Label72.Visible = False
        nEnciendeSolapas()
        If temp = "p08" Then
            f_t00.SelectedTab = Punz08
        Else
            f_t00.SelectedTab = Punz98
        End If
    End Sub

End Class
