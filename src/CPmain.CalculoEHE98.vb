' Runs a punching-shear check of a slab around a support of sides b and h, and writes every
' intermediate value and verdict into the form's labels. Punz_calcula reads and clamps its inputs
' from the form's controls. It then derives the material strengths, the effective depth d and the
' perimeters u1, unef and u0 for the chosen support position. Finally it compares three
' resistances with the factored load Fsd. Each label is written as soon as its value is known, so
' one call refreshes the whole result panel from the current inputs.
Option Strict Off
Option Explicit On
Partial Public Class CPmain
	Inherits System.Windows.Forms.Form
	
	
	
    Private Sub Punz_calcula()
        ' All locals are Object under Option Strict Off, so arithmetic is resolved late and
        ' numbers are converted implicitly when assigned to label Text.
        Dim fct, cumple_con, diametro_asw, ramas, razon, alfa, sigma_xd, sigma_yd, gamma_tau, Fsd, gamma_v, gamma_m, gamma_v_ext, beta, cuantia_ext, tau_sd As Object
        Dim gamma_c, gamma_s, fcd, ancho1, ancho2, ancho_max, cuantia, diametro_traccion, fyd, fyk, porcentaje_u1, theta As Object
        Dim fck, limita_fyd, canto, u1, unef, ancho_by, ancho_bye, factor_l, ancho_bx, ancho_bxe, u0 As Object
        Dim xi, beta_c, tau_rd, radicando, tlim, espacio, margen As Object
        Dim recubrimiento, porcentaje_unef As Object
        Dim Asw, cotg_theta_e, theta_e, cotg_theta, Vsu, Vcu, Vu2, Vcu_ext, Rmax As Object

        fck = nval(p_cb1.Text)
        gamma_c = nval(P_tb01.Text)

        fyk = nval(p_cb2.Text) ' Límite elástico
        gamma_s = nval(P_tb02.Text)

        limita_fyd = 0
        If CheckBox2.Checked = True Then limita_fyd = 1

        canto = nval(P_tb03.Text) 'Espesor de la losa
        If canto < 0 Then canto = 0
        recubrimiento = nval(P_tb04.Text)


        diametro_traccion = nval(p_cb3.Text)

        porcentaje_u1 = nval(P_tb05.Text)
        ' Holding the percentages to 0..100 means the later scaling of u1 and unef can only shrink
        ' a perimeter, never enlarge it or make it negative.
        If porcentaje_u1 > 100 Then
            porcentaje_u1 = 100
        End If
        If porcentaje_u1 < 0 Then porcentaje_u1 = 0


        '/********************************************************************/
        '/*CUERPO PUNZONADO                                                   */
        '/********************************************************************/
        pos = nval(p_cb4.SelectedIndex) 'Posiciones y tipo de comprobación que se realiza

        b = nval(P_tb06.Text) 'ancho en caras del soporte
        If b < 0 Then b = 0

        h = nval(P_tb07.Text) 'ancho en caras del soporte
        If h < 0 Then h = 0

        cuantia = nval(P_tb08.Text)

        Fsd = nval(P_tb10.Text)

        cumple_con = nval(Label190.Text)


        diametro_asw = nval(ComboBox1.Text)

        ramas = nval(TextBox2.Text)

        s = nval(TextBox3.Text)

        p = nval(TextBox10.Text)

        alfa = nval(TextBox4.Text)

        theta = nval(TextBox8.Text)

        sigma_xd = nval(TextBox5.Text)

        sigma_yd = nval(TextBox9.Text)


        esq = 0
        If CheckBox1.Checked = True Then esq = 1

        t = nval(TextBox1.Text)

        porcentaje_unef = nval(TextBox6.Text)
        If porcentaje_unef > 100 Then
            porcentaje_unef = 100
        End If
        If porcentaje_unef < 0 Then porcentaje_unef = 0

        cuantia_ext = nval(TextBox7.Text)


        '/********************************************************************/
        '/*SECUENCIA DE CÁLCULO         */
        '/********************************************************************/

        fcd = fck / gamma_c


        Label39.Text = fcd

        ' Example: fck = 25 gives 25^(2/3) ≈ 8.55, so fct ≈ 2.56.
        fct = 0.3 * fck ^ (2 / 3)


        Label128.Text = fct

        fyd = fyk / gamma_s
        Label42.Text = fyd
        ' The cap applies only while CheckBox2 is ticked, and Label42 is rewritten to show it. For
        ' example, fyk 500 over gamma_s 1.15 gives 434.8, which is shown as 400.
        If fyd > 400 And limita_fyd = 1 Then
            fyd = 400
            Label42.Text = fyd
        End If

        ' The cover and the bar diameter are divided by 1000, so they are taken in thousandths of
        ' the unit of canto.
        d = canto - recubrimiento / 1000 - diametro_traccion / 1000 'Canto útil

        If d < 0 Then d = 0
        Label48.Text = d

        ' Only ancho1 and ancho2 are capped at 3d. The interior branch uses the raw b and h, the
        ' corner branch caps only b, and the edge branch caps both.
        ancho_max = 3 * d
        Label64.Text = ancho_max


        ancho1 = b
        ancho2 = h
        If ancho1 > ancho_max Then ancho1 = ancho_max 'ancho efectivo
        If ancho2 > ancho_max Then ancho2 = ancho_max
        Label59.Text = ancho1
        Label60.Text = ancho2


        tlim = t
        If tlim < 1 Then tlim = 1
        ' A True comparison converts to -1, so -p * (t <> 0) adds p only when t is non-zero, and
        ' tlim keeps the s term at zero for t below 1. Example: t = 3, s = 10, p = 5, d = 0.25
        ' gives (5 + 20 + 50) / 100 = 0.75.
        l = (-p * (t <> 0) + (tlim - 1) * s + 200 * d) / 100
        Label159.Text = l


        razon = "2"
        Label161.Text = ""


        espacio = "  "
        factor_l = 2
        ' CheckBox1 unchecked gives a factor of √2, checked gives 2. The label text in razon must
        ' stay in step with factor_l.
        If esq = 0 Then
            razon = "√2"
            factor_l = 1.4142135623730951
            Label161.Text = "_"
            espacio = ""
        End If

        ' SelectedIndex 0 and 1 both take the interior formulas. Index 1 only raises beta to
        ' 1.15.
        If pos < 2 Then
            Label36.Text = "     u1 = 2 * [(π * 2 * d) + b + h] ="


            u1 = 2 * (pi * 2 * d + b + h)
            beta = 1.0

            Label152.Text = espacio + "unef = 2b + 2h + 4l *" + razon + " ="
            unef = 2 * b + 2 * h + 4 * l * factor_l

            If p_cb4.SelectedIndex = 1 Then beta = 1.15
            ancho_by = 6 * d + h
            ancho_bx = 6 * d + b

            ancho_bye = 2 * l + h
            ancho_bxe = 2 * l + b

            u0 = 2 * (b + h)

            Label176.Text = "        u0 = 2h + 2b ="
        Else
            ' Any index other than 0, 1 or 2 falls through to the edge branch.
            If pos = 2 Then '/CP-2:esquina                       */
                Label36.Text = "          u1 = [(π * 2 * d) + b' + h] ="


                u1 = Val(pi * 2 * d + ancho1 + h)
                beta = 1.4
                ancho_by = 6 * d + h
                ancho_bx = 3 * d + b

                ancho_bye = 2 * l + h
                ancho_bxe = l + b


                Label152.Text = espacio + "   unef = 2b + h + 2l *" + razon + " ="
                unef = 2 * b + h + 2 * l * factor_l

                u0 = h + 2 * b


                Label176.Text = "          u0 = h + 2b ="


                ' Example: d = 0.2 makes 1.5d = 0.3. With b = 0.4, u0 becomes h + 0.6 instead of h
                ' + 0.8, and Label176 is switched to match.
                If 1.5 * d < b Then
                    u0 = h + 3 * d


                    Label176.Text = "          u0 = h + 3d ="
                End If
            Else                                             'CP-1:borde                        */

                Label36.Text = "u1 = 0.5 * [(π * 2 * d) + b' + h'] ="


                u1 = Val(0.5 * (pi * 2 * d + ancho1 + ancho2))
                beta = 1.5
                ancho_by = 3 * d + h
                ancho_bx = 3 * d + b

                ancho_bye = l + h
                ancho_bxe = l + b


                Label152.Text = espacio + "        unef = b + h + l *" + razon + " ="
                unef = b + h + l * factor_l


                razon = "u0 = "

                margen = ""
                ' u0 is the smaller of 1.5d and h plus the smaller of 1.5d and b, and razon and
                ' margen build the matching label text and indent. On a tie the support side is
                ' used. Example: d = 0.2, h = 0.25, b = 0.5 gives 0.25 + 0.3 = 0.55.
                If 1.5 * d < h Then


                    u0 = 1.5 * d
                    razon = razon + "1.5d + "
                Else


                    u0 = h
                    razon = razon + "h + "
                    margen = "      "
                End If

                If 1.5 * d < b Then


                    u0 = u0 + 1.5 * d
                    razon = razon + "1.5d ="
                Else


                    u0 = u0 + b
                    razon = razon + "b ="
                    margen = margen + "      "
                End If


                Label176.Text = margen + razon
            End If
        End If


        ' The perimeters are scaled by the percentages read above, which are capped at 100 there.
        u1 = u1 * porcentaje_u1 / 100
        unef = unef * porcentaje_unef / 100


        Label35.Text = beta
        Label53.Text = u1
        Label160.Text = unef


        Label45.Text = ancho_by
        Label46.Text = ancho_bx
        Label55.Text = ancho_bye
        Label38.Text = ancho_bxe
        Label177.Text = u0


        'PASO 2

        xi = 1 + (0.2 / d) ^ 0.5
        Label52.Text = xi
        'PASO 3
        tau_sd = beta * Fsd / (1000 * u1 * d)


        Label80.Text = tau_sd


        tau_rd = 0.12 * xi * (cuantia * fck / 10) ^ (1 / 3)

        Label84.Text = tau_rd


        gamma_tau = tau_rd / tau_sd
        Label87.Text = gamma_tau
        ' A ratio of exactly 1 counts as not needing reinforcement.
        If gamma_tau < 1 Then
            Label86.Text = "NECESITA armadura"
        Else
            Label86.Text = "No necesita armadura"
        End If

        '/*****************************************************************************/
        '/*    CÁLCULO ARMADURAS NECESARIAS EN EL RADIO DE UN PUNZONADO                             */
        '/*****************************************************************************/
        Asw = (diametro_asw / 20) ^ 2 * pi * ramas
        Label119.Text = Asw


        ' The radicand factors as (fct − sigma_xd)(fct − sigma_yd), so with both stresses zero
        ' cotg_theta_e is exactly 1. A negative product is cut to 0, which then yields the lower
        ' clamp of 0.5.
        radicando = fct ^ 2 - fct * (sigma_xd + sigma_yd) + sigma_xd * sigma_yd
        If radicando < 0 Then radicando = 0
        cotg_theta_e = radicando ^ 0.5 / (fct - sigma_yd)

        ' The cotangents are kept between 0.5 and 2, the same range that cotg_theta is held to below.
        If cotg_theta_e < 1 / 2 Then cotg_theta_e = 1 / 2
        If cotg_theta_e > 2 Then cotg_theta_e = 2


        Label130.Text = cotg_theta_e

        theta_e = Math.Atan(cotg_theta_e) * 180 / pi
        Label132.Text = theta_e

        ' theta is read in degrees. Example: 45 gives a cotangent of 1, and 30 gives about 1.732.
        cotg_theta = 1 / Math.Tan(theta * pi / 180)

        If cotg_theta < 1 / 2 Then cotg_theta = 1 / 2
        If cotg_theta > 2 Then cotg_theta = 2


        Label140.Text = cotg_theta

        ' The two branches use different formulas for beta_c. The label texts must match the branch
        ' that is taken.
        If cotg_theta <= cotg_theta_e Then


            Label134.Text = "2 * cotg θ -1"
            Label125.Text = "2 * cotg θe - 1"


            ' Example: cotg_theta 0.8 with cotg_theta_e 1 gives (1.6 − 1) / (2 − 1) = 0.6. Equal
            ' cotangents give 1.
            beta_c = (2 * cotg_theta - 1) / (2 * cotg_theta_e - 1)
        Else


            Label134.Text = "cotg θ -2"
            Label125.Text = "cotg θe - 2"


            ' Example: cotg_theta 1.5 with cotg_theta_e 1 gives (−0.5) / (−1) = 0.5, and
            ' cotg_theta at the cap of 2 gives 0.
            beta_c = (cotg_theta - 2) / (cotg_theta_e - 2)
        End If


        Label137.Text = beta_c

        ' With alfa = 90 the sine is 1 and the alfa cotangent is nearly 0, which leaves 0.9 · d ·
        ' cotg_theta · Asw / s · fyd · 10.
        Vsu = 0.9 * d * Math.Sin(alfa * pi / 180) * (cotg_theta + 1 / Math.Tan(alfa * pi / 180)) * Asw / s * fyd * 10
        Label97.Text = Vsu

        ' Vcu uses 0.1 where tau_rd uses 0.12, subtracts 0.15 · sigma_xd and is scaled by beta_c.
        ' Vsu is added to it whatever gamma_tau reported.
        Vcu = 0.1 * xi * ((0.1 * cuantia * fck) ^ (1 / 3) - 0.15 * sigma_xd) * u1 * d * beta_c * 1000
        Label94.Text = Vcu

        Vu2 = Vcu + Vsu
        Label99.Text = Vu2

        gamma_v = Vu2 / (beta * Fsd)
        Label145.Text = gamma_v

        ' gamma_v passes at exactly 1, while the gamma_v_ext and gamma_m checks below require
        ' strictly more than 1.
        If gamma_v < 1 Then
            Label146.Text = "NO cumple"
        Else
            Label146.Text = "Cumple"
        End If

        ' The outer-perimeter check uses cuantia_ext and unef and is compared with Fsd without
        ' beta.
        Vcu_ext = 0.12 * xi * (0.1 * cuantia_ext * fck) ^ (1 / 3) * unef * d * 1000

        Label164.Text = Vcu_ext
        gamma_v_ext = Vcu_ext / Fsd
        Label166.Text = gamma_v_ext

        If gamma_v_ext > 1 Then
            Label167.Text = "Cumple"
        Else
            Label167.Text = "NO cumple"
        End If

        Rmax = 0.3 * fcd * u0 * d * 1000

        Label171.Text = Rmax

        gamma_m = Rmax / (beta * Fsd)
        Label175.Text = gamma_m

        If gamma_m > 1 Then
            Label174.Text = "Cumple"
        Else
            Label174.Text = "NO cumple"
        End If

        Label154.Text = 75 * d
        Label155.Text = 50 * d


        ' Example: d = 0.25 sets the limits at 18.75 for s and 12.5 for p, and a value equal to
        ' its limit is reported as Correcta.
        If s > 75 * d Then
            Label149.Text = "Incorrecta"
        Else
            Label149.Text = "Correcta"
        End If

        If p > 50 * d Then
            Label153.Text = "Incorrecta"
        Else
            Label153.Text = "Correcta"
        End If

        ' The value shown is the smallest of Vu2/beta, Vcu_ext and Rmax/beta.
        cumple_con = Vu2 / beta


        If cumple_con > Vcu_ext Then
            cumple_con = Vcu_ext
        End If


        If cumple_con > Rmax / beta Then
            cumple_con = Rmax / beta
        End If

        Label190.Text = cumple_con
    End Sub
	

End Class
