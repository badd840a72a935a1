''' <summary>
''' Drives the Cuantías tab through the form's own controls and checks what it shows against the
''' same formulas worked out here: useful depth, bar areas in cm², ratio per direction and their
''' geometric means. Each input must recalculate its label at once. From the EHE-08 and EHE-98 tabs,
''' a round trip copies values into Cuantías and sends one result back through cb00 or cb02, while
''' cb01 and cb03 return without copying anything.
''' </summary>
Public Class CuantiasTests

    ' Area of n bars of diameter ø (mm), in cm², spread over the width a (m) every s cm.
    Private Function Area(ByVal n As Double, ByVal diametro As Double, Optional ByVal a As Double = 1, Optional ByVal s As Double = 100) As Double
        ' Diameter in mm over 20 is the radius in cm, so one ø16 bar is π·0,8² ≈ 2,011 cm², and
        ' a·100/s counts the bars over the width: Area(2, 16, 2, 20) ≈ 2,011·2·2·100/20 ≈ 40,21
        ' cm².
        Return Math.PI * (diametro / 20) ^ 2 * n * a * 100 / s
    End Function

    <Fact>
    Public Sub UnaCapaDaSusAreasCantoUtilYCuantias()
        Ui.ConFormulario(Sub(f)
                             f.f_t00.SelectedTab = f.Cuantías
                             f.TextBox49.Text = "0,30"
                             f.TextBox17.Text = "45"
                             f.ComboBox27.Text = "12"
                             f.TextBox21.Text = "2"
                             f.TextBox24.Text = "2"
                             f.ComboBox12.Text = "16"
                             f.TextBox14.Text = "20"
                             f.TextBox20.Text = "3"
                             f.ComboBox4.Text = "10"
                             ' Useful depth is thickness minus cover minus bar diameter, the last
                             ' two typed in mm: 0,30 − 0,045 − 0,012 = 0,243 m.
                             Dim d = 0.3 - 0.045 - 0.012
                             Assert.Equal(d, Ui.Num(f.Label354.Text), 6)
                             ' The two superior X rows, ≈ 40,21 cm² and 3·π·0,5² ≈ 2,356 cm², are
                             ' shown apart and summed in Label229.
                             Assert.Equal(Area(2, 16, 2, 20), Ui.Num(f.Label202.Text), 4)
                             Assert.Equal(Area(3, 10), Ui.Num(f.Label216.Text), 4)
                             Dim asx = Area(2, 16, 2, 20) + Area(3, 10)
                             Assert.Equal(asx, Ui.Num(f.Label229.Text), 4)
                             ' Superior Y and inferior X and Y keep their default row: 1 ø12 every 15 cm, over 1 m.
                             Dim rx = asx / (2 * d * 10), ry = Area(1, 12, 1, 15) / (1 * d * 10)
                             ' Width·d·10 turns cm² over m² into thousandths: rx ≈ 42,57/4,86 ≈
                             ' 8,76 and ry ≈ 7,54/2,43 ≈ 3,10, with a geometric mean near 5,21.
                             Assert.Equal(rx, Ui.Num(f.Label267.Text), 4)
                             Assert.Equal(ry, Ui.Num(f.Label235.Text), 4)
                             Assert.Equal(Math.Sqrt(rx * ry), Ui.Num(f.Label234.Text), 4)
                             ' In the totals, inferior X takes the same 2 m width, adding
                             ' Area(1,12,2,15) ≈ 15,08 cm², and both Y faces hold equal rows,
                             ' doubling ry: √(11,86·6,21) ≈ 8,58.
                             Dim tx = (asx + Area(1, 12, 2, 15)) / (2 * d * 10), ty = 2 * ry
                             Assert.Equal(Math.Sqrt(tx * ty), Ui.Num(f.Label346.Text), 4)
                             ' A thickness below cover plus bar, 0,05 − 0,045 − 0,012 = −0,007,
                             ' shows a depth of 0, not a negative one.
                             f.TextBox49.Text = "0,05"
                             Assert.Equal("0", f.Label354.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub CadaEntradaRecalculaAlMomento()
        Ui.ConFormulario(Sub(f)
                             f.f_t00.SelectedTab = f.Cuantías
                             ' Set before the loop, so whatever TextBox38 recalculates is already
                             ' in place when the first label is read.
                             f.TextBox38.Text = "1"
                             ' A value equal to what the control already holds would leave its
                             ' label unchanged and fail; the message names the input and label
                             ' that did not recalculate.
                             Dim pasos As (entrada As Control, valor As String, salida As Label)() = {
                                 (f.TextBox30, "2", f.Label251), (f.ComboBox7, "20", f.Label251), (f.TextBox18, "10", f.Label251),
                                 (f.TextBox31, "2", f.Label249), (f.ComboBox8, "20", f.Label249), (f.TextBox19, "10", f.Label249),
                                 (f.TextBox26, "2", f.Label247), (f.ComboBox9, "20", f.Label247),
                                 (f.TextBox27, "2", f.Label245), (f.ComboBox10, "20", f.Label245),
                                 (f.TextBox28, "2", f.Label243), (f.ComboBox13, "20", f.Label243),
                                 (f.TextBox29, "2", f.Label241), (f.ComboBox14, "20", f.Label241),
                                 (f.ComboBox15, "20", f.Label284), (f.TextBox32, "10", f.Label284),
                                 (f.ComboBox16, "20", f.Label282), (f.TextBox33, "10", f.Label282),
                                 (f.TextBox34, "2", f.Label280), (f.ComboBox17, "20", f.Label280),
                                 (f.TextBox17, "2", f.Label354)}
                             For Each p In pasos
                                 Dim antes = p.salida.Text
                                 p.entrada.Text = p.valor
                                 Assert.True(antes <> p.salida.Text, p.entrada.Name & " no recalcula " & p.salida.Name)
                             Next
                             ' The last step set the cover to 2 mm: 0,30 − 0,002 − 0,012 = 0,286
                             ' m.
                             Assert.Equal(0.3 - 0.002 - 0.012, Ui.Num(f.Label354.Text), 6)
                         End Sub)
    End Sub

    <Fact>
    Public Sub IdaYVueltaDesdeEHE08()
        Ui.ConFormulario(Sub(f)
                             ' pb00 opens Cuantías with both punching tabs disabled and soltapa
                             ' shown, copying five EHE-08 values into its inputs.
                             f.pb00.PerformClick()
                             Assert.Same(f.Cuantías, f.f_t00.SelectedTab)
                             Assert.True(f.soltapa.Visible)
                             Assert.False(f.Punz08.Enabled Or f.Punz98.Enabled)
                             Assert.Equal(Ui.Num(f.px02.Text), Ui.Num(f.TextBox49.Text))
                             Assert.Equal(Ui.Num(f.px03.Text), Ui.Num(f.TextBox17.Text))
                             Assert.Equal(Ui.Num(f.pc04.Text), Ui.Num(f.ComboBox27.Text))
                             Assert.Equal(Ui.Num(f.pr53.Text), Ui.Num(f.TextBox21.Text))
                             Assert.Equal(Ui.Num(f.pr52.Text), Ui.Num(f.TextBox22.Text))
                             f.TextBox24.Text = "2"
                             Dim rho = f.Label234.Text
                             ' cb00 goes back to the tab that opened Cuantías, writes Label234
                             ' into px07, hides soltapa and enables the other tabs again.
                             f.cb00.PerformClick()
                             Assert.Same(f.Punz08, f.f_t00.SelectedTab)
                             Assert.Equal(rho, f.px07.Text)
                             Assert.False(f.soltapa.Visible)
                             Assert.True(f.Punz98.Enabled And f.Cuantías.Enabled)

                             ' pb01 opens the same tab; cb02 carries Label346 back into px17.
                             f.pb01.PerformClick()
                             f.TextBox39.Text = "2"
                             Dim total = f.Label346.Text
                             f.cb02.PerformClick()
                             Assert.Same(f.Punz08, f.f_t00.SelectedTab)
                             Assert.Equal(total, f.px17.Text)

                             ' After inputs are changed on each path, px07 and px17 still hold
                             ' what was sent before.
                             For Each par In {Tuple.Create(f.pb00, f.cb01), Tuple.Create(f.pb01, f.cb03)}
                                 par.Item1.PerformClick()
                                 f.TextBox24.Text = "3"
                                 f.TextBox39.Text = "3"
                                 par.Item2.PerformClick()
                                 Assert.Same(f.Punz08, f.f_t00.SelectedTab)
                                 Assert.Equal(rho, f.px07.Text)
                                 Assert.Equal(total, f.px17.Text)
                                 Assert.False(f.soltapa.Visible)
                             Next
                         End Sub)
    End Sub

    <Fact>
    Public Sub IdaYVueltaDesdeEHE98()
        Ui.ConFormulario(Sub(f)
                             f.f_t00.SelectedTab = f.Punz98
                             ' Button2 and Button4 do on Punz98 what pb00 and pb01 do on Punz08;
                             ' cb00 and cb02 return to Punz98 and write into P_tb08 and TextBox7.
                             f.Button2.PerformClick()
                             Assert.Same(f.Cuantías, f.f_t00.SelectedTab)
                             Assert.True(f.soltapa.Visible)
                             Assert.Equal(Ui.Num(f.P_tb03.Text), Ui.Num(f.TextBox49.Text))
                             Assert.Equal(Ui.Num(f.Label46.Text), Ui.Num(f.TextBox21.Text))
                             f.TextBox24.Text = "2"
                             Dim rho = f.Label234.Text
                             f.cb00.PerformClick()
                             Assert.Same(f.Punz98, f.f_t00.SelectedTab)
                             Assert.Equal(rho, f.P_tb08.Text)

                             f.Button4.PerformClick()
                             Assert.Equal(Ui.Num(f.Label55.Text), Ui.Num(f.TextBox21.Text))
                             f.TextBox39.Text = "2"
                             Dim total = f.Label346.Text
                             f.cb02.PerformClick()
                             Assert.Same(f.Punz98, f.f_t00.SelectedTab)
                             Assert.Equal(total, f.TextBox7.Text)
                             Assert.False(f.soltapa.Visible)
                         End Sub)
    End Sub

End Class
