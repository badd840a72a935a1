''' <summary>
''' Sets column position, shape, size and design load on the EHE-08 tab and checks β, the critical
''' perimeter, the shear stress and the ratio built from them. A circular column disables px06. With
''' Fsd at 690 kN the verdicts, the ratio and the cyan drawing are hidden, and at 661 kN they are
''' shown.
''' </summary>
Public Class Ehe08Tests

    ' Default inputs: d = 0,30 - 45/1000 - 12/1000 = 0,243 m, b = h = 0,30 m, Fsd = 700 kN.
    <Theory>
    <InlineData(0, False, 1.0, 4.253628)>
    <InlineData(1, False, 1.15, 4.253628)>
    <InlineData(2, False, 1.4, 2.426814)>
    <InlineData(3, False, 1.5, 1.363407)>
    <InlineData(1, True, 1.15, 3.996106)>
    <InlineData(2, True, 1.4, 2.298053)>
    <InlineData(3, True, 1.5, 1.299026)>
    Public Sub LaPosicionYLaFormaDelPilarFijanBetaYElPerimetroCritico(ByVal posicion As Integer, ByVal circular As Boolean, ByVal beta As Double, ByVal u1 As Double)
        Ui.ConFormulario(Sub(f)
                             f.pc05.SelectedIndex = posicion
                             f.ph01.Checked = circular
                             Assert.Equal(beta, Ui.Num(f.pr10.Text), 6)
                             ' Interior rectangular u1 is 4·0,30 + 2π·2·0,243 ≈ 4,2536; at the
                             ' façade and the corner the half and quarter circles give 0,9 +
                             ' 2π·0,243 and 0,6 + π·0,243.
                             Assert.Equal(u1, Ui.Num(f.pr13.Text), 5)
                             Assert.Equal(Not circular, f.px06.Enabled)
                             ' Dividing by 1000 turns kN over m² into MPa:
                             ' 1·700/(4,2536·0,243·1000) ≈ 0,677.
                             Assert.Equal(beta * 700 / (u1 * 0.243 * 1000), Ui.Num(f.pr35.Text), 4)
                             ' pr38 must equal the larger of pr36 and pr37 over pr35.
                             Assert.Equal(Math.Max(Ui.Num(f.pr36.Text), Ui.Num(f.pr37.Text)) / Ui.Num(f.pr35.Text), Ui.Num(f.pr38.Text), 4)
                         End Sub)
    End Sub

    ' A circular column of b = 1 m, over twice 1,5·d: u0 at the façade is π·b/2, and at the corner
    ' the outer perimeter takes l once, as the rectangular corner does.
    <Fact>
    Public Sub ElPilarCircularAnchoEnFachadaYEnEsquina()
        Ui.ConFormulario(Sub(f)
                             f.ph01.Checked = True
                             f.px05.Text = "1"
                             f.pc05.SelectedIndex = 2
                             Assert.Equal(Math.PI / 2, Ui.Num(f.pr32.Text), 5)
                             f.pc05.SelectedIndex = 3
                             ' pr21 is read from the form, so this check holds for whatever value
                             ' it shows.
                             Assert.Equal(2 + Ui.Num(f.pr21.Text) * Math.Sqrt(2), Ui.Num(f.pr24.Text), 5)
                         End Sub)
    End Sub

    ' pr38 = 0,926 * 700 / Fsd: 690 kN gives 0,9396 (digits 93, blanked), 661 kN gives 0,9808 (98).
    <Theory>
    <InlineData("690", True)>
    <InlineData("661", False)>
    Public Sub SinLicenciaSeOcultaLaBandaDeResultadosYSuDibujo(ByVal fsd As String, ByVal oculto As Boolean)
        Ui.ConFormulario(Sub(f)
                             f.px08.Text = fsd
                             Assert.Equal(oculto, f.pr39.Text = "No disponible")
                             Assert.Equal(oculto, f.pr38.Text = "")
                             Assert.Equal(oculto, f.pr46.Text = "No disponible")
                             Dim bm As New Bitmap(f.pp00.Width, f.pp00.Height)
                             f.pp00.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
                             ' The drawing counts as present when any pixel of pp00 is exactly
                             ' cyan.
                             Assert.Equal(Not oculto, Colores(bm).Contains(Color.Cyan.ToArgb()))
                         End Sub)
    End Sub

    Private Function Colores(ByVal bm As Bitmap) As HashSet(Of Integer)
        ' Each distinct ARGB value read through GetPixel is kept once.
        Dim c As New HashSet(Of Integer)
        For x = 0 To bm.Width - 1
            For y = 0 To bm.Height - 1
                c.Add(bm.GetPixel(x, y).ToArgb())
            Next
        Next
        Return c
    End Function

End Class
