' Turns the reinforcement entered on the form into steel areas and ratios, then passes a chosen
' ratio back to the tab that asked for it. C_Calcula reads four groups of rows: upper and lower,
' each in x and y. Each group has two spaced rows and four rows of loose bars. It writes every
' partial area, each group sum, the reduced depth and every ratio to its own label, and repeats
' the upper and total combined ratios in Label71 and Label72. The two accept handlers copy one of
' those label texts into a field on the Punz08 or Punz98 tab, chosen by the field solapa_origen,
' and the cancel handler returns to the same tab without copying, so C_Calcula must have run
' before an accept for the passed value to be current.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every input is read again from the controls on each call and the only state it changes is
    ''' label text, so the same inputs always write the same labels. All locals are Object, so the
    ''' arithmetic and the label assignments rely on late-bound conversion of whatever nval returns.
    ''' </summary>
    Private Sub C_Calcula()
        ' Seven slots are allocated but only 0 to 5 are filled: slots 0 to 2 describe the first
        ' spaced row and 3 to 5 the second, each as multiplier, diameter, spacing, in the order
        ' the area formulas below read them.
        Dim supx_cada(6), supy_cada(6) As Object
        Dim infx_cada(6), infy_cada(6) As Object
        ' Only slots 0 to 7 are filled, as four pairs: an even slot holds the multiplier from a
        ' text box and the following odd slot the diameter from a combo box.
        Dim supx_sueltas(8), supy_sueltas(8) As Object
        Dim infx_sueltas(8), infy_sueltas(8) As Object

        supx_cada(0) = nval(TextBox25.Text)
        supx_cada(1) = nval(ComboBox11.Text)
        supx_cada(2) = nval(TextBox13.Text)
        supx_cada(3) = nval(TextBox24.Text)
        supx_cada(4) = nval(ComboBox12.Text)
        supx_cada(5) = nval(TextBox14.Text)
        supy_cada(0) = nval(TextBox30.Text)
        supy_cada(1) = nval(ComboBox7.Text)
        supy_cada(2) = nval(TextBox18.Text)
        supy_cada(3) = nval(TextBox31.Text)
        supy_cada(4) = nval(ComboBox8.Text)
        supy_cada(5) = nval(TextBox19.Text)
        infx_cada(0) = nval(TextBox46.Text)
        infx_cada(1) = nval(ComboBox21.Text)
        infx_cada(2) = nval(TextBox40.Text)
        infx_cada(3) = nval(TextBox47.Text)
        infx_cada(4) = nval(ComboBox22.Text)
        infx_cada(5) = nval(TextBox41.Text)
        infy_cada(0) = nval(TextBox38.Text)
        infy_cada(1) = nval(ComboBox15.Text)
        infy_cada(2) = nval(TextBox32.Text)
        infy_cada(3) = nval(TextBox39.Text)
        infy_cada(4) = nval(ComboBox16.Text)
        infy_cada(5) = nval(TextBox33.Text)
        supx_sueltas(0) = nval(TextBox20.Text)
        supx_sueltas(1) = nval(ComboBox4.Text)
        supx_sueltas(2) = nval(TextBox15.Text)
        supx_sueltas(3) = nval(ComboBox3.Text)
        supx_sueltas(4) = nval(TextBox16.Text)
        supx_sueltas(5) = nval(ComboBox5.Text)
        supx_sueltas(6) = nval(TextBox23.Text)
        supx_sueltas(7) = nval(ComboBox6.Text)
        supy_sueltas(0) = nval(TextBox26.Text)
        supy_sueltas(1) = nval(ComboBox9.Text)
        supy_sueltas(2) = nval(TextBox27.Text)
        supy_sueltas(3) = nval(ComboBox10.Text)
        supy_sueltas(4) = nval(TextBox28.Text)
        supy_sueltas(5) = nval(ComboBox13.Text)
        supy_sueltas(6) = nval(TextBox29.Text)
        supy_sueltas(7) = nval(ComboBox14.Text)
        infx_sueltas(0) = nval(TextBox42.Text)
        infx_sueltas(1) = nval(ComboBox23.Text)
        infx_sueltas(2) = nval(TextBox43.Text)
        infx_sueltas(3) = nval(ComboBox24.Text)
        infx_sueltas(4) = nval(TextBox44.Text)
        infx_sueltas(5) = nval(ComboBox25.Text)
        infx_sueltas(6) = nval(TextBox45.Text)
        infx_sueltas(7) = nval(ComboBox26.Text)
        infy_sueltas(0) = nval(TextBox34.Text)
        infy_sueltas(1) = nval(ComboBox17.Text)
        infy_sueltas(2) = nval(TextBox35.Text)
        infy_sueltas(3) = nval(ComboBox18.Text)
        infy_sueltas(4) = nval(TextBox36.Text)
        infy_sueltas(5) = nval(ComboBox19.Text)
        infy_sueltas(6) = nval(TextBox37.Text)
        infy_sueltas(7) = nval(ComboBox20.Text)
        ' Depth, cover and tension bar diameter feed only the reduced depth below. The two band
        ' widths scale the spaced rows and divide every ratio, with ambito_bx for the x groups and
        ' ambito_by for the y groups.
        Dim canto As Object = nval(TextBox49.Text)
        Dim recubrimiento As Object = nval(TextBox17.Text)
        Dim diametro_traccion As Object = nval(ComboBox27.Text)
        Dim ambito_by As Object = nval(TextBox22.Text)
        Dim ambito_bx As Object = nval(TextBox21.Text)
        Dim area_supx As Object
        Dim area_supy As Object
        Dim area_infx As Object
        Dim area_infy As Object
        Dim area_supx_sueltas As Object(), area_supy_sueltas As Object()
        Dim area_infx_sueltas As Object(), area_infy_sueltas As Object()
        Dim area_supx_cada As Object()
        Dim area_supy_cada As Object()
        Dim area_infx_cada As Object()
        Dim area_infy_cada As Object()
        ' Three and five slots are allocated, but only slots 0 and 1, and slots 0 to 3, are filled
        ' and summed.
        ReDim area_supx_cada(2), area_supy_cada(2), area_infx_cada(2), area_infy_cada(2)

        ReDim area_supx_sueltas(4), area_supy_sueltas(4), area_infx_sueltas(4), area_infy_sueltas(4)

        ' pi*(d/20)^2 is the area of one bar of diameter d, since d/20 is half of d/10. For d = 12
        ' the area is 1.131. With 1 in supx_cada(0), a band width of 1 and a spacing of 20, the
        ' result is 1.131*100/20 = 5.65.
        area_supx_cada(0) = pi * ((supx_cada(1) / 20) ^ 2) * supx_cada(0) * ambito_bx * 100 / supx_cada(2)
        Label197.Text = area_supx_cada(0)
        ' The second spaced row of each group reads slots 3 to 5 in the same way the first reads
        ' slots 0 to 2.
        area_supx_cada(1) = pi * ((supx_cada(4) / 20) ^ 2) * supx_cada(3) * ambito_bx * 100 / supx_cada(5)
        Label202.Text = area_supx_cada(1)
        area_supy_cada(0) = pi * ((supy_cada(1) / 20) ^ 2) * supy_cada(0) * ambito_by * 100 / supy_cada(2)
        Label251.Text = area_supy_cada(0)
        area_supy_cada(1) = pi * ((supy_cada(4) / 20) ^ 2) * supy_cada(3) * ambito_by * 100 / supy_cada(5)
        Label249.Text = area_supy_cada(1)
        area_infx_cada(0) = pi * ((infx_cada(1) / 20) ^ 2) * infx_cada(0) * ambito_bx * 100 / infx_cada(2)
        Label317.Text = area_infx_cada(0)
        area_infx_cada(1) = pi * ((infx_cada(4) / 20) ^ 2) * infx_cada(3) * ambito_bx * 100 / infx_cada(5)
        Label315.Text = area_infx_cada(1)
        area_infy_cada(0) = pi * ((infy_cada(1) / 20) ^ 2) * infy_cada(0) * ambito_by * 100 / infy_cada(2)
        Label284.Text = area_infy_cada(0)
        area_infy_cada(1) = pi * ((infy_cada(4) / 20) ^ 2) * infy_cada(3) * ambito_by * 100 / infy_cada(5)
        Label282.Text = area_infy_cada(1)
        ' Rows given as a number of bars have no spacing or band width, so they add a plain bar
        ' area to the sum.
        area_supx_sueltas(0) = (pi * ((supx_sueltas(1) / 20) ^ 2) * supx_sueltas(0))
        Label216.Text = area_supx_sueltas(0)
        area_supx_sueltas(1) = (pi * ((supx_sueltas(3) / 20) ^ 2) * supx_sueltas(2))
        Label204.Text = area_supx_sueltas(1)
        area_supx_sueltas(2) = (pi * ((supx_sueltas(5) / 20) ^ 2) * supx_sueltas(4))
        Label220.Text = area_supx_sueltas(2)
        area_supx_sueltas(3) = (pi * ((supx_sueltas(7) / 20) ^ 2) * supx_sueltas(6))
        Label218.Text = area_supx_sueltas(3)
        area_supy_sueltas(0) = (pi * ((supy_sueltas(1) / 20) ^ 2) * supy_sueltas(0))
        Label247.Text = area_supy_sueltas(0)
        area_supy_sueltas(1) = (pi * ((supy_sueltas(3) / 20) ^ 2) * supy_sueltas(2))
        Label245.Text = area_supy_sueltas(1)
        area_supy_sueltas(2) = (pi * ((supy_sueltas(5) / 20) ^ 2) * supy_sueltas(4))
        Label243.Text = area_supy_sueltas(2)
        area_supy_sueltas(3) = (pi * ((supy_sueltas(7) / 20) ^ 2) * supy_sueltas(6))
        Label241.Text = area_supy_sueltas(3)
        area_infx_sueltas(0) = (pi * ((infx_sueltas(1) / 20) ^ 2) * infx_sueltas(0))

        Label313.Text = area_infx_sueltas(0)
        area_infx_sueltas(1) = (pi * ((infx_sueltas(3) / 20) ^ 2) * infx_sueltas(2))
        Label311.Text = area_infx_sueltas(1)
        area_infx_sueltas(2) = (pi * ((infx_sueltas(5) / 20) ^ 2) * infx_sueltas(4))
        Label309.Text = area_infx_sueltas(2)
        area_infx_sueltas(3) = (pi * ((infx_sueltas(7) / 20) ^ 2) * infx_sueltas(6))
        Label307.Text = area_infx_sueltas(3)
        area_infy_sueltas(0) = (pi * ((infy_sueltas(1) / 20) ^ 2) * infy_sueltas(0))
        Label280.Text = area_infy_sueltas(0)
        area_infy_sueltas(1) = (pi * ((infy_sueltas(3) / 20) ^ 2) * infy_sueltas(2))
        Label278.Text = area_infy_sueltas(1)
        area_infy_sueltas(2) = (pi * ((infy_sueltas(5) / 20) ^ 2) * infy_sueltas(4))
        Label276.Text = area_infy_sueltas(2)
        area_infy_sueltas(3) = (pi * ((infy_sueltas(7) / 20) ^ 2) * infy_sueltas(6))
        Label274.Text = area_infy_sueltas(3)
        ' Each group total adds its two spaced rows and its four loose rows. This total, not the
        ' single rows, is what the ratios below divide.
        area_supx = area_supx_cada(0) + area_supx_cada(1) + area_supx_sueltas(0) + area_supx_sueltas(1) + area_supx_sueltas(2) + area_supx_sueltas(3)
        Label229.Text = area_supx
        area_supy = area_supy_cada(0) + area_supy_cada(1) + area_supy_sueltas(0) + area_supy_sueltas(1) + area_supy_sueltas(2) + area_supy_sueltas(3)
        Label232.Text = area_supy
        area_infx = area_infx_cada(0) + area_infx_cada(1) + area_infx_sueltas(0) + area_infx_sueltas(1) + area_infx_sueltas(2) + area_infx_sueltas(3)
        Label298.Text = area_infx
        area_infy = area_infy_cada(0) + area_infy_cada(1) + area_infy_sueltas(0) + area_infy_sueltas(1) + area_infy_sueltas(2) + area_infy_sueltas(3)
        Label265.Text = area_infy


        ' Cover and bar diameter are divided by 1000 before being taken from canto, so they are
        ' entered in a unit 1000 times smaller than the depth. With canto 0.20, cover 30 and
        ' diameter 12, the reduced depth is 0.20 - 0.030 - 0.012 = 0.158.
        Dim canto_util As Object = canto - recubrimiento / 1000 - diametro_traccion / 1000
        ' If cover plus diameter exceed the depth, the result would be negative. It is shown as 0
        ' instead, and that 0 is the depth every ratio below divides by.
        If canto_util < 0 Then canto_util = 0
        Label354.Text = canto_util


        ' The ratio is area / (band width * depth * 10), using the same band width as the spaced
        ' rows. An area of 5.65 with width 1 and depth 0.15 gives 5.65/1.5 = 3.77.
        Dim rho_sx As Object = area_supx / (ambito_bx * canto_util * 10)
        Label267.Text = rho_sx
        Dim rho_sy As Object = area_supy / (ambito_by * canto_util * 10)
        Label235.Text = rho_sy
        ' The combined ratio is the geometric mean of the two directions. With rho_sx = 0.4 and
        ' rho_sy = 0.9, it is sqrt(0.36) = 0.6.
        Dim rho_s As Object = (rho_sx * rho_sy) ^ 0.5
        Label234.Text = rho_s
        Label71.Text = rho_s

        ' The lower ratios follow the same rule as the upper ones, over the same band widths and
        ' the same reduced depth.
        Dim rho_ix As Object = area_infx / (ambito_bx * canto_util * 10)
        Label336.Text = rho_ix
        Dim rho_iy As Object = area_infy / (ambito_by * canto_util * 10)
        Label335.Text = rho_iy
        ' Label334 receives the lower combined ratio, but unlike rho_s it is not repeated in
        ' Label71 or Label72, and no handler here passes it on.
        Dim rho_i As Object = (rho_ix * rho_iy) ^ 0.5
        Label334.Text = rho_i

        ' The total ratio sums the areas before dividing, so it is not the sum of the upper and
        ' lower ratios.
        Dim rho_x As Object = (area_supx + area_infx) / (ambito_bx * canto_util * 10)
        Label360.Text = rho_x
        Dim rho_y As Object = (area_supy + area_infy) / (ambito_by * canto_util * 10)
        Label350.Text = rho_y
        ' With rho_x = 0.8 and rho_y = 1.25, the total is sqrt(1.0) = 1.0.
        Dim rho_total As Object = (rho_x * rho_y) ^ 0.5
        Label346.Text = rho_total
        Label72.Text = rho_total

    End Sub

    ''' <summary>
    ''' Accepts the upper combined ratio. The value taken is the text of Label234, which C_Calcula
    ''' also copies to Label71.
    ''' </summary>
    Private Sub c_Superior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb00.Click
        cb00.Visible = False
        cb01.Visible = False
        Label71.Visible = False
        nEnciendeSolapas()
        ' A solapa_origen of "p08" sends the result to the Punz08 tab. Any other value, including an
        ' empty one, goes to Punz98.
        If solapa_origen = "p08" Then
            f_t00.SelectedTab = Punz08
            ' The label text is copied as it is shown, with no rounding or parsing here.
            px07.Text = Label234.Text
        Else
            f_t00.SelectedTab = Punz98
            P_tb08.Text = Label234.Text

        End If
    End Sub

    ''' <summary>
    ''' Accepts the total combined ratio from Label346, which Label72 repeats. It writes to px17 or
    ''' TextBox7 rather than the fields the upper handler uses, so the two results land in different
    ''' boxes on the same tab.
    ''' </summary>
    Private Sub C_Total_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb02.Click
        cb02.Visible = False
        cb03.Visible = False
        Label72.Visible = False
        nEnciendeSolapas()
        ' Same tab choice as the upper handler: only "p08" leads to Punz08.
        If solapa_origen = "p08" Then
            f_t00.SelectedTab = Punz08
            px17.Text = Label346.Text
        Else
            f_t00.SelectedTab = Punz98
            TextBox7.Text = Label346.Text

        End If
    End Sub

    ''' <summary>
    ''' Handles both cancel buttons, so it hides all four buttons and both result labels whichever
    ''' one was pressed. It leaves every target field unchanged.
    ''' </summary>
    Private Sub CuantiasCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb01.Click, cb03.Click
        cb00.Visible = False
        cb01.Visible = False
        cb02.Visible = False
        cb03.Visible = False
        Label71.Visible = False
        Label72.Visible = False
        nEnciendeSolapas()
        ' Returns to the same tab an accept would have chosen, so the user ends up where they
        ' started whether they accept or cancel.
        If solapa_origen = "p08" Then
            f_t00.SelectedTab = Punz08
        Else
            f_t00.SelectedTab = Punz98
        End If
    End Sub

End Class
