' Runs a punching check from the form's text boxes and writes every result and formula label back
' into the pr controls. Inputs are read through nval and clamped, then turned into fcd, f1cd, the
' capped steel strength pr08, the effective depth pr09 and the factor pr11. Later formulas read
' these back from the controls, so each derived value must be written before any line that reads
' it. The pc05 selection and the ph01 shape choice pick the perimeters u1, unef and u0. Three
' checks then run on them, and pr00 ends with the smallest capacity.
Imports System.Math

Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; every input comes from px, pc and ph controls and
    ''' every output is a Text or Enabled change, so rerunning it recomputes everything from the
    ''' current inputs.
    ''' </summary>
    Private Sub P_calcula()

        ' COMPRUEBA LÍMITE DE fcd y fck
        Me.SuspendLayout()
        ' px07 and px17 later enter as value / 1000 in the ρ term, so the cap keeps that ratio at
        ' most 0.02; an entry of 25 becomes 20 and gives 100 * 20 / 1000 = 2 inside the cube root.
        If nval(px07.Text) > 20 Then px07.Text = 20
        If nval(px17.Text) > 20 Then px17.Text = 20
        ' COMPRUEBA LÍMITE DE fck
        ' pr03-Está limitado a 60
        If nval(pc02.Text) <= 60 Then
            ' pr03 is fck capped at 60 and feeds the outer capacity pr44, while pr40 further down
            ' reads pc02 uncapped.
            pr03.Text = nval(pc02.Text)
        Else
            pr03.Text = 60
        End If
        ' COMPRUEBA LÍMITE DE fck ***************************
        'Nuevos factores de acortamiento(ESTRUCTURA) **********
        If ph00.Checked = True Then
            ' pr04 is the strength used in pr36 and pr37: a fixed 15 when ph00 is checked,
            ' otherwise the capped fck.
            pr04.Text = 15
        Else
            pr04.Text = pr03.Text
        End If

        ' pr005-Tensión última del hormigón
        pr05.Text = nval(pc02.Text) / nval(px00.Text)
        ' pr06-f1cd => coefient.minoraciontensiones del hormigón
        ' ha de menor e igual a 60
        If nval(pc02.Text) <= 60 Then
            pr07.Text = (0.6) * nval(pr05.Text)
            pr06.Text = "                       f1cd = 0,6 * fcd ="
        Else
            ' Above 60 the larger of two values is kept: for fck 70 and px00 1.5, 0.5 * 70 / 1.5 =
            ' 23.33 and (0.9 - 0.35) * 70 / 1.5 = 25.67, so the second is shown.
            Dim f1cd_a As Object = (0.5 * nval(pc02.Text)) / nval(px00.Text)
            Dim f1cd_b As Object = ((0.9 - (nval(pc02.Text) / 200)) * nval(pc02.Text)) / nval(px00.Text)
            If f1cd_a > f1cd_b Then
                pr07.Text = f1cd_a
                pr06.Text = "                       f1cd = 0,5 * fcd ="
            Else
                pr07.Text = f1cd_b
                pr06.Text = "f1cd = (0,9 - fck / 200) * fcd ="
            End If

        End If

        'tensión última de cálculo del acero
        Dim fyd As Object : fyd = (nval(pc03.Text) / nval(px01.Text))
        ' pc03 / px01 capped at 400; 500 / 1.15 = 434.8 is written to pr08 as 400.
        If fyd > 400 Then
            pr08.Text = (400)
        Else
            pr08.Text = (fyd)
        End If
        'canto útil
        pr09.Text = (nval(px02.Text) - (nval(px03.Text) / 1000) - (nval(pc04.Text) / 1000))
        ' px02 is in metres while px03 and pc04 are divided by 1000, so they enter in millimetres;
        ' 0.30 - 0.025 - 0.012 gives d = 0.263. A negative result is set to 0.
        If pr09.Text < 0 Then
            pr09.Text = (0)
        End If

        ' ξ = 1 + √(0.2 / d) with d in metres, capped at 2: d = 0.25 gives 1.894, while d = 0.15
        ' gives 2.155 and is cut to 2.
        Dim xi As Object : xi = (1 + ((0.2 / nval(pr09.Text)) ^ 0.5))
        If xi > 2 Then
            pr11.Text = (2)
        Else
            pr11.Text = (xi)
        End If

        ' Unchecked means a rectangular support with b in px05 and h in px06; checked means a
        ' round one of diameter px05, so px06 is disabled and the round branches below read only
        ' px05.
        If Me.ph01.Checked = 0 Then
            pl18.Text = "     Ancho b:"
            pl19.Enabled = True
            px06.Enabled = True
        Else
            pl18.Text = "Diámetro b:"
            pl19.Enabled = False
            px06.Enabled = False
        End If
        Dim tlim As Object : tlim = nval(px15.Text)

        ' tlim is floored at 1 so that (tlim - 1) is never negative. The raw px15 is still used
        ' for the zero test below.
        If tlim < 1 Then tlim = 1
        ' A True comparison is -1 in VB, so the first term adds px13 only when px15 is not zero.
        ' With px13 10, px12 15, px15 3 and d 0.25 this gives (10 + 30 + 50) / 100 = 0.9; with
        ' px15 0 only 2d remains.
        pr21.Text = (((-(nval(px13.Text))) * (nval(px15.Text) <> 0)) + ((tlim - 1) * nval(px12.Text)) + (200 * nval(pr09.Text))) / 100
        Dim razon, factor_l, espacio As Object
        ' Unchecked uses √2 times l in the outer perimeter, and checked uses 2. espacio only pads
        ' the label.
        If Me.ph02.Checked = False Then
            razon = "√2"
            factor_l = 2 ^ 0.5
            pr23.Text = "_"
            espacio = ""
        Else
            razon = "2"
            factor_l = 2
            pr23.Text = ""
            espacio = "  "
        End If
        'ESTRUCTURAS(ACTIVO)***************************************************************
        'ESTRUCTURAS(ACTIVO)***************************************************************
        If pc05.SelectedIndex < 2 Then
            If pc05.SelectedIndex = 0 Then
                pr10.Text = 1
            Else
                pr10.Text = 1.15
            End If

            If ph01.Checked() = 0 Then
                pr12.Text = "u1 = 2 * [(π * 2 * d) + b + h] ="
                pr13.Text = 2 * ((2 * pi * nval(pr09.Text)) + nval(px05.Text) + nval(px06.Text))
                ' pr14 and pr15 are the widths over which px09 and px10 are spread in pr16 and
                ' pr17; pr25 and pr26 play the same role for px18 and px19 at the outer perimeter.
                pr14.Text = (4 * nval(pr09.Text)) + nval(px05.Text)
                pr15.Text = (4 * nval(pr09.Text)) + nval(px06.Text)
                ' unef adds 4 * l * factor_l to the support sides; with l 0.9 and the √2 option
                ' that part is 4 * 0.9 * 1.414 = 5.09.
                pr24.Text = ((2 * nval(px05.Text)) + (2 * nval(px06.Text))) + ((4 * nval(pr21.Text)) * factor_l)
                pr22.Text = espacio + " unef = 2b + 2h + 4 * l * " + razon + " ="
                pr25.Text = (2 * nval(pr21.Text)) + nval(px05.Text)
                pr26.Text = (2 * nval(pr21.Text)) + nval(px06.Text)
                pr32.Text = 2 * (nval(px05.Text) + nval(px06.Text))
                pr31.Text = "               u0 = 2 * h + 2 * b ="
                pr52.Text = (6 * nval(pr09.Text)) + nval(px06.Text)
                pr53.Text = (6 * nval(pr09.Text)) + nval(px05.Text)

            Else
                pr12.Text = " u1 = 2 * π * [2 * d + (b / 2)] ="
                pr13.Text = 2 * pi * ((2 * nval(pr09.Text)) + (nval(px05.Text) / 2))
                pr14.Text = (4 * nval(pr09.Text)) + nval(px05.Text)
                pr15.Text = (4 * nval(pr09.Text)) + nval(px05.Text)
                pr24.Text = (4 * nval(px05.Text)) + ((4 * nval(pr21.Text)) * factor_l)
                pr22.Text = espacio + "           unef = 4b + 4 * l * " + razon + " ="
                pr25.Text = (2 * nval(pr21.Text)) + nval(px05.Text)
                pr26.Text = (2 * nval(pr21.Text)) + nval(px05.Text)
                pr32.Text = pi * nval(px05.Text)
                pr31.Text = "                             u0 = π * b ="
                pr52.Text = (6 * nval(pr09.Text)) + nval(px05.Text)
                pr53.Text = (6 * nval(pr09.Text)) + nval(px05.Text)
            End If
        Else
            'RIGIDIDEZ DE LA LOSA
            If pc05.SelectedIndex = 2 Then
                pr10.Text = 1.4
                If ph01.Checked() = 0 Then
                    pr12.Text = "   u1 = (π * 2 * d) + 2 * b + h ="
                    pr13.Text = (pi * 2 * nval(pr09.Text)) + (2 * nval(px05.Text)) + nval(px06.Text)
                    pr14.Text = (2 * nval(pr09.Text)) + nval(px05.Text)
                    pr15.Text = (4 * nval(pr09.Text)) + nval(px06.Text)
                    pr24.Text = (2 * nval(px05.Text)) + nval(px06.Text) + ((2 * nval(pr21.Text)) * factor_l)
                    pr22.Text = espacio + "    unef = 2b + h + 2 * l * " + razon + " ="
                    pr25.Text = (nval(pr21.Text)) + nval(px05.Text)
                    pr26.Text = (2 * nval(pr21.Text)) + nval(px06.Text)

                    ' u0 depends on how 1.5d compares with b: for d 0.2 and b 0.4, 0.3 < 0.4 gives
                    ' h + 3d, otherwise h + 2b.
                    If (1.5 * nval(pr09.Text)) < nval(px05.Text) Then
                        pr31.Text = "                      u0 = h + 3 * d ="
                        pr32.Text = (nval(px06.Text) + (3 * nval(pr09.Text)))

                    Else
                        pr31.Text = "                      u0 = h + 2 * b ="
                        pr32.Text = (nval(px06.Text) + (2 * nval(px05.Text)))
                    End If
                    pr52.Text = (6 * nval(pr09.Text)) + nval(px06.Text)
                    pr53.Text = (3 * nval(pr09.Text)) + nval(px05.Text)
                Else
                    pr12.Text = " u1 = π * [2 * d + (b / 2)] + b ="
                    pr13.Text = pi * ((2 * nval(pr09.Text)) + (nval(px05.Text) / 2)) + (nval(px05.Text))
                    pr14.Text = (2 * nval(pr09.Text)) + nval(px05.Text)
                    pr15.Text = (4 * nval(pr09.Text)) + nval(px05.Text)
                    pr24.Text = (3 * nval(px05.Text)) + ((2 * nval(pr21.Text)) * factor_l)
                    pr22.Text = espacio + "        unef = 3 * b + 2 * l * " + razon + " ="
                    pr25.Text = nval(pr21.Text) + (nval(px05.Text))
                    pr26.Text = (2 * nval(pr21.Text)) + nval(px05.Text)

                    If (1.5 * nval(pr09.Text)) < nval(px05.Text) Then
                        ' Three cases for the round support: 1.5d below b / 2 gives πb / 2,
                        ' between b / 2 and b adds 3d - b, and from b upward adds b. For b 0.5 and
                        ' d 0.2, 0.3 lies between 0.25 and 0.5, so u0 = 0.785 + 0.6 - 0.5 = 0.885.
                        If (1.5 * nval(pr09.Text)) < (0.5 * nval(px05.Text)) Then
                            pr31.Text = "                       u0 = π * b / 2 ="
                            pr32.Text = (pi * nval(px05.Text)) / 2
                        Else
                            pr31.Text = " u0 = (π * b / 2) + 3 * d - b ="
                            pr32.Text = (((pi * nval(px05.Text)) / 2) + (3 * nval(pr09.Text))) - nval(px05.Text)
                        End If
                    Else
                        pr31.Text = "              u0 = (π * b / 2) + b ="
                        pr32.Text = ((pi * nval(px05.Text)) / 2) + nval(px05.Text)
                    End If
                    pr52.Text = (6 * nval(pr09.Text)) + nval(px05.Text)
                    pr53.Text = (3 * nval(pr09.Text)) + nval(px05.Text)
                End If
            Else

                pr10.Text = 1.5
                If ph01.Checked() = 0 Then
                    pr12.Text = "                u1 = (π * d) + b + h ="
                    pr13.Text = (pi * nval(pr09.Text)) + nval(px05.Text) + nval(px06.Text)
                    pr14.Text = (2 * nval(pr09.Text)) + nval(px05.Text)
                    pr15.Text = (2 * nval(pr09.Text)) + nval(px06.Text)
                    pr24.Text = nval(px05.Text) + nval(px06.Text) + (nval(pr21.Text) * factor_l)
                    pr22.Text = espacio + "             unef = b + h + l * " + razon + " ="
                    pr25.Text = nval(pr21.Text) + (nval(px05.Text))
                    pr26.Text = nval(pr21.Text) + (nval(px06.Text))

                    Dim uo, uoa As Object
                    ' Each side contributes the smaller of 1.5d and its own length, and the label
                    ' is built from the two chosen pieces; with d 0.2, b 0.25 and h 0.4 the sides
                    ' give 0.25 and 0.3, so u0 = 0.55.
                    If (1.5 * nval(pr09.Text)) < nval(px05.Text) Then
                        uo = "        u0 = 1,5 * d + "
                        uoa = 1.5 * nval(pr09.Text)
                    Else
                        uo = "                   u0 = b + "
                        uoa = nval(px05.Text)
                    End If
                    Dim ua, ub As Object
                    If 1.5 * nval(pr09.Text) < nval(px06.Text) Then
                        ua = "1,5 * d ="
                        ub = (1.5 * nval(pr09.Text))

                    Else
                        uo = "          " + uo
                        ua = "h ="
                        ub = nval(px06.Text)
                    End If

                    pr31.Text = uo + ua
                    pr32.Text = nval(uoa) + nval(ub)


                    pr52.Text = (3 * nval(pr09.Text)) + nval(px06.Text)
                    pr53.Text = (3 * nval(pr09.Text)) + nval(px05.Text)
                Else
                    pr12.Text = "       u1 = π * [d + (b / 4)] + b ="
                    pr13.Text = pi * (nval(pr09.Text) + (nval(px05.Text) / 4)) + nval(px05.Text)
                    pr14.Text = (2 * nval(pr09.Text)) + nval(px05.Text)
                    pr15.Text = (2 * nval(pr09.Text)) + nval(px05.Text)
                    pr24.Text = (2 * nval(px05.Text)) + (nval(pr21.Text) * factor_l)
                    pr22.Text = espacio + "                 unef = 2b + l * " + razon + " ="
                    pr25.Text = (nval(pr21.Text) + nval(px05.Text))
                    pr26.Text = (nval(pr21.Text) + nval(px05.Text))

                    If (1.5 * nval(pr09.Text)) < nval(px05.Text) Then
                        ' Same three cases as the half ring, with πb / 4 in place of πb / 2.
                        If (1.5 * nval(pr09.Text)) < (0.5 * nval(px05.Text)) Then
                            pr31.Text = "                       u0 = π * b / 4 ="
                            pr32.Text = (pi * nval(px05.Text)) / 4
                        Else
                            pr31.Text = "u0 = (π * b / 4) + 3 * d - b ="
                            pr32.Text = ((pi * nval(px05.Text)) / 4) + (3 * nval(pr09.Text)) - nval(px05.Text)
                        End If
                    Else
                        pr31.Text = "             u0 = (π * b / 4) + b ="
                        pr32.Text = ((pi * nval(px05.Text)) / 4) + nval(px05.Text)
                    End If

                    pr52.Text = (3 * nval(pr09.Text)) + nval(px05.Text)
                    pr53.Text = (3 * nval(pr09.Text)) + nval(px05.Text)
                End If

            End If
        End If

        Dim porcentaje As Object : porcentaje = nval(px04.Text)
        ' Multiplying by (porcentaje > 0), which is -1 or 0, keeps a positive value and turns zero
        ' or negative into 0. Combined with the cap, the percentage stays within 0..100.
        porcentaje = ((-porcentaje) * (porcentaje > 0))
        If porcentaje > 100 Then porcentaje = 100

        ' pr13 is overwritten with the reduced u1, so pr35, pr41 and pr00 all use it; an entry of
        ' 80 keeps 80 % of the perimeter.
        pr13.Text = (nval(pr13.Text) * porcentaje) / 100
        porcentaje = nval(px16.Text)
        porcentaje = ((-porcentaje) * (porcentaje > 0))
        If porcentaje > 100 Then porcentaje = 100
        ' Same reduction for unef with px16; only pr44 reads pr24 afterwards.
        pr24.Text = (nval(pr24.Text) * porcentaje) / 100

        ' Lengths are in metres, so dividing by width * depth * 1000 gives a stress in the same
        ' unit as the cap of 12 below.
        pr16.Text = nval(px09.Text) / (nval(pr14.Text) * nval(px02.Text) * 1000)
        pr17.Text = nval(px10.Text) / (nval(pr15.Text) * nval(px02.Text) * 1000)
        Dim sigma_cd, sigma_cd_texto As Object
        sigma_cd = ((nval(pr16.Text) + nval(pr17.Text)) / 2)
        sigma_cd_texto = "σ'cd = (σ'cdx + σ'cdy) / 2 ="
        ' The mean is cut first to 0.3 fcd and then to 12; with fcd 16.67 and a mean of 6 it
        ' becomes 5, and the label names 0,3 * fcd.
        If sigma_cd > (0.3 * nval(pr05.Text)) Then
            sigma_cd = (0.3 * nval(pr05.Text))
            sigma_cd_texto = "                               0,3 * fcd ="
        End If
        If sigma_cd > 12 Then
            sigma_cd = 12 ' N / mm²
            sigma_cd_texto = "                                    (≤ 12) ="
        End If
        pr19.Text = sigma_cd
        pr18.Text = sigma_cd_texto

        ' Design stress on the inner perimeter: pr10 times px08 over u1 * d, with the same 1000
        ' factor as pr16.
        pr35.Text = (nval(pr10.Text) * nval(px08.Text)) / (nval(pr13.Text) * nval(pr09.Text) * 1000)

        ' The larger of two resistances is kept: with px00 1.5, ξ 2, px07 10 and pr04 25, pr36 =
        ' 0.12 * 2 * 25^(1/3) ≈ 0.702 and pr37 = 0.05 * 2.828 * 5 ≈ 0.707, each plus 0.1 σ'cd, so
        ' pr37 is used.
        pr36.Text = 0.18 / nval(px00.Text) * nval(pr11.Text) * ((100 * nval(px07.Text) / 1000) * (nval(pr04.Text))) ^ (1 / 3) + 0.1 * nval(pr19.Text)
        pr37.Text = (0.075 / nval(px00.Text)) * (nval(pr11.Text) ^ (3 / 2)) * (nval(pr04.Text) ^ (1 / 2)) + 0.1 * nval(pr19.Text)
        Dim tau_rd As Object
        If nval(pr36.Text) >= nval(pr37.Text) Then
            tau_rd = nval(pr36.Text)
        Else
            tau_rd = nval(pr37.Text)
        End If

        pr38.Text = tau_rd / nval(pr35.Text)
        ' A ratio under 1 means the design stress exceeds the resistance found without shear
        ' reinforcement.
        If nval(pr38.Text) < 1 Then
            pr39.Text = "NECESITA armadura"
        Else
            pr39.Text = "No necesita armadura"
        End If

        Dim vpe_rd_c, vpe_rd_c2 As Object
        ' Same two formulas with pc02 in place of pr04; the larger goes to pr40, which pr41 takes
        ' at 75 %.
        vpe_rd_c = 0.18 / nval(px00.Text) * nval(pr11.Text) * ((100 * nval(px07.Text) / 1000) * (nval(pc02.Text))) ^ (1 / 3) + 0.1 * nval(pr19.Text)
        vpe_rd_c2 = 0.075 / nval(px00.Text) * (nval(pr11.Text) ^ (3 / 2)) * (nval(pc02.Text) ^ (1 / 2)) + 0.1 * nval(pr19.Text)
        If vpe_rd_c > vpe_rd_c2 Then
            pr40.Text = vpe_rd_c
        Else
            pr40.Text = vpe_rd_c2
        End If


        ' (φ / 20)² π is the area in cm² of one bar of diameter φ mm, so 12 mm gives 1.131; px11
        ' multiplies it by the bar count.
        pr20.Text = ((nval(pc06.Text) / 20) ^ 2) * (pi) * (nval(px11.Text))

        ' The reinforcement term turns pr20 into m² (/10000), takes the sine of px14 in degrees
        ' and divides by the spacing px12 in metres (/100) times u1.
        pr41.Text = (0.75 * nval(pr40.Text)) + (((1.5 * nval(pr20.Text)) / 10000) * nval(pr08.Text) * Math.Sin((nval(px14.Text) * pi) / 180)) / (nval(px12.Text) / 100 * nval(pr13.Text))

        pr42.Text = (nval(pr41.Text) / nval(pr35.Text))
        ' pr42 compares this capacity with pr35 and passes at 1 or more.
        If nval(pr42.Text) < 1 Then
            pr43.Text = "NO cumple"
        Else
            pr43.Text = "Cumple"
        End If

        ' The outer perimeter repeats the σ'cd steps with px18, px19 and the widths pr25 and pr26,
        ' capped the same way.
        pr27.Text = (nval(px18.Text)) / (nval(pr25.Text) * nval(px02.Text) * 1000)
        pr28.Text = (nval(px19.Text)) / (nval(pr26.Text) * nval(px02.Text) * 1000)
        Dim sigma_cde, sigma_cde_texto As Object
        sigma_cde = (nval(pr27.Text) + nval(pr28.Text)) / 2
        sigma_cde_texto = "σ'cde = (σ'cdxe + σ'cdye) /2 ="
        If sigma_cde > (0.3 * nval(pr05.Text)) Then
            sigma_cde = (0.3 * nval(pr05.Text))
            sigma_cde_texto = "                                 0,3 * fcd ="
        End If
        If sigma_cde > 12 Then
            sigma_cde = 12 ' N / mm²
            sigma_cde_texto = "                                      (≤ 12) ="
        End If

        pr30.Text = sigma_cde
        pr29.Text = sigma_cde_texto

        ' Outer capacity as a force rather than a stress: the resistance uses px17 and the capped
        ' pr03 and is multiplied by unef * d * 1000. pr45 compares it with px08 without pr10, and
        ' only a ratio strictly above 1 passes.
        pr44.Text = ((0.18 / nval(px00.Text)) * nval(pr11.Text) * ((100 * nval(px17.Text)) / 1000 * nval(pr03.Text)) ^ (1 / 3) + 0.1 * nval(pr30.Text)) * nval(pr24.Text) * nval(pr09.Text) * 1000
        pr45.Text = (nval(pr44.Text)) / nval(px08.Text)


        If nval(pr45.Text) > 1 Then
            pr46.Text = "Cumple"
        Else
            pr46.Text = "NO cumple"
        End If

        ' Compression limit at the support: 0.5 f1cd u0 d as a force; pr48 divides it by pr10 *
        ' px08 and passes at 1 or more.
        pr47.Text = (0.5 * nval(pr07.Text)) * (nval(pr32.Text)) * (nval(pr09.Text)) * 1000
        pr48.Text = nval(pr47.Text) / (nval(pr10.Text) * nval(px08.Text))


        If nval(pr48.Text) >= 1 Then
            pr49.Text = "Cumple"
        Else
            pr49.Text = "NO cumple"
        End If

        ' With d in metres, 75 * d and 50 * d are 0.75d and 0.5d in centimetres, the unit px12 and
        ' px13 have inside pr21; for d 0.25 the limits are 18.75 and 12.5.
        pr01.Text = (75 * nval(pr09.Text))
        pr02.Text = (50 * nval(pr09.Text))
        If nval(px12.Text) > nval(pr01.Text) Then
            pr50.Text = "Incorrecta"
        Else
            pr50.Text = "Correcta"
        End If

        If nval(px13.Text) > nval(pr02.Text) Then
            pr51.Text = "Incorrecta"
        Else
            pr51.Text = "Correcta"
        End If
        ' pr00 ends as the smallest of three forces: the inner capacity pr41 * 1000 * u1 * d /
        ' pr10, the outer pr44, and pr47 / pr10.
        pr00.Text = (nval(pr41.Text) * 1000 * (nval(pr13.Text) * nval(pr09.Text))) / nval(pr10.Text)
        If nval(pr00.Text) > nval(pr44.Text) Then pr00.Text = nval(pr44.Text)
        If nval(pr00.Text) > ((nval(pr47.Text)) / nval(pr10.Text)) Then pr00.Text = ((nval(pr47.Text)) / nval(pr10.Text))

        ' When the third and fourth characters of pr38's text read as a number from 93 to 97 and
        ' CPabout's Label22 and Label13 show the same text, the numeric results are blanked and
        ' every verdict reads No disponible.
        If Val(Mid(Me.pr38.Text, 3, 2)) > 92 And Val(Mid(Me.pr38.Text, 3, 2)) < 98 And CPabout.Label22.Text = CPabout.Label13.Text Then
            pr37.Text = ""
            pr38.Text = "" : pr40.Text = "" : pr41.Text = "" : pr42.Text = "" : pr44.Text = "" : pr45.Text = "" : pr47.Text = "" : pr48.Text = ""
            pr39.Text = "No disponible"
            pr43.Text = pr39.Text : pr46.Text = pr39.Text : pr49.Text = pr39.Text
        End If
        ' Pairs with SuspendLayout at the start, so the many Text changes above lay out once.
        Me.ResumeLayout()
    End Sub

End Class
