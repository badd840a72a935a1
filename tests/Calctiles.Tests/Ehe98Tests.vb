''' <summary>
''' On the Punz98 tab, checks how column position and the corners option set β, u1, Label160, the
''' outer perimeter, the shear stress and the verdict on reinforcement.
''' </summary>
Public Class Ehe98Tests

    ' Default inputs: d = 0,243 m, b = h = 0,30 m, l = (12 + 2 * 10 + 200 * 0,243) / 100 = 0,806 m.
    <Theory>
    <InlineData(0, False, 1.0, 4.253628, 5.759424, 1.2)>
    <InlineData(1, False, 1.15, 4.253628, 5.759424, 1.2)>
    <InlineData(2, False, 1.4, 2.126814, 3.179712, 0.9)>
    <InlineData(3, False, 1.5, 1.063407, 1.739856, 0.6)>
    <InlineData(1, True, 1.15, 4.253628, 7.648, 1.2)>
    Public Sub LaPosicionYLasEsquinasFijanBetaYLosPerimetros(ByVal posicion As Integer, ByVal esquinas As Boolean, ByVal beta As Double, ByVal u1 As Double, ByVal unef As Double, ByVal u0 As Double)
        Ui.ConFormulario(Sub(f)
                             f.f_t00.SelectedTab = f.Punz98
                             f.p_cb4.SelectedIndex = posicion
                             f.CheckBox1.Checked = esquinas
                             Assert.Equal(beta, Ui.Num(f.Label35.Text), 6)
                             Assert.Equal(u1, Ui.Num(f.Label53.Text), 5)
                             ' The defaults fit 1,2 + 4·√2·0,806 ≈ 5,7594, and with corners 1,2 +
                             ' 8·0,806 = 7,648.
                             Assert.Equal(unef, Ui.Num(f.Label160.Text), 5)
                             Assert.Equal(u0, Ui.Num(f.Label177.Text), 6)
                             Assert.Equal(beta * 700 / (1000 * u1 * 0.243), Ui.Num(f.Label80.Text), 4)
                             ' The verdict reads NECESITA armadura exactly when Label84/Label80 is
                             ' below 1.
                             Assert.Equal(Ui.Num(f.Label84.Text) / Ui.Num(f.Label80.Text) < 1, f.Label86.Text = "NECESITA armadura")
                         End Sub)
    End Sub

End Class
