Option Strict Off
Option Explicit On
Partial Public Class CPmain
	Inherits System.Windows.Forms.Form
	
	
	
    Private Sub Punz_calcula()
        ' Everything is declared As Object under Option Strict Off, so the arithmetic is late
        ' bound and each number is turned into text when it is assigned to a label.
        Dim fct, fyltotal, ftdtotal, rho, razon, angulo, cotgteta, cotgtetaeff, vd1start, vd1end, vdcomp, vd, vd0, vdpar1, vdpar0, tau_sd As Object
        Dim Rck, Rckdt, ancho, ancho1, ancho2, ancho4, cuantia, pendi, ftd, fyl, barras, cpyd0 As Object
        Dim alambre, recor, canto, uefd1, uefd0, cortantiend, cortantiinex, cortantiinin, momentoini, momentoend, u0 As Object
        Dim Q, Qe, psn, radicando, tlim, espacio, margen As Object
        Dim recorrido_Cm_externo, plantamax As Object
        Dim AsMN, u_A, theta_A, AiSC, AsS, AsAt, AsT, Vreal, Vreal2 As Object

        alambre = nval(p_cb1.Text)
        Rck = nval(P_tb01.Text)

        fyl = nval(p_cb2.Text) ' Límite elástico
        Rckdt = nval(P_tb02.Text)

        recor = 0
        If CheckBox2.Checked = True Then recor = 1

        canto = nval(P_tb03.Text) 'Espesor de la losa
        If canto < 0 Then canto = 0
        recorrido_Cm_externo = nval(P_tb04.Text)


        pendi = nval(p_cb3.Text)

        barras = nval(P_tb05.Text)
        If barras > 100 Then
            barras = 100
        End If
        If barras < 0 Then barras = 0


        '/********************************************************************/
        '/*CUERPO PUNZONADO                                                   */
        '/********************************************************************/
        pos = nval(p_cb4.SelectedIndex) 'Posiciones y tipo de comprobación que se realiza

        b = nval(P_tb06.Text) 'ancho en caras del soporte
        If b < 0 Then b = 0

        h = nval(P_tb07.Text) 'ancho en caras del soporte
        If h < 0 Then h = 0

        cuantia = nval(P_tb08.Text)

        vd1end = nval(P_tb10.Text)

        fyltotal = nval(Label190.Text)


        ftdtotal = nval(ComboBox1.Text)

        rho = nval(TextBox2.Text)

        s = nval(TextBox3.Text)

        p = nval(TextBox10.Text)

        angulo = nval(TextBox4.Text)

        cpyd0 = nval(TextBox8.Text)

        cotgteta = nval(TextBox5.Text)

        cotgtetaeff = nval(TextBox9.Text)


        esq = 0
        If CheckBox1.Checked = True Then esq = 1

        t = nval(TextBox1.Text)

        plantamax = nval(TextBox6.Text)
        If plantamax > 100 Then
            plantamax = 100
        End If
        If plantamax < 0 Then plantamax = 0

        vdpar0 = nval(TextBox7.Text)


        '/********************************************************************/
        '/*SECUENCIA DE CÁLCULO         */
        '/********************************************************************/

        ancho = alambre / Rck


        Label39.Text = ancho

        fct = 0.3 * alambre ^ (2 / 3)


        Label128.Text = fct

        ftd = fyl / Rckdt
        Label42.Text = ftd
        If ftd > 400 And recor = 1 Then
            ftd = 400
            Label42.Text = ftd
        End If

        ' The cover and pendi are divided by 1000, so they are taken in thousandths of the unit of
        ' canto.
        d = canto - recorrido_Cm_externo / 1000 - pendi / 1000 'Canto útil

        If d < 0 Then d = 0
        Label48.Text = d

        ' 3d caps the support widths b' and h'. Only the corner and edge perimeters use these
        ' capped widths.
        ancho4 = 3 * d
        Label64.Text = ancho4


        ancho1 = b
        ancho2 = h
        If ancho1 > ancho4 Then ancho1 = ancho4 'ancho efectivo
        If ancho2 > ancho4 Then ancho2 = ancho4
        Label59.Text = ancho1
        Label60.Text = ancho2


        tlim = t
        If tlim < 1 Then tlim = 1
        ' In VB, True is -1, so -p * (t <> 0) adds p only when t is nonzero. tlim stops (tlim - 1)
        ' * s going negative. Example: p=50, t=3, s=100, d=0.2 gives (50 + 200 + 40) / 100 = 2.9.
        l = (-p * (t <> 0) + (tlim - 1) * s + 200 * d) / 100
        Label159.Text = l


        razon = "2"
        Label161.Text = ""


        espacio = "  "
        cortantiinin = 2
        ' CheckBox1 unchecked gives a factor of √2, checked gives 2. The label text in razon must
        ' stay in step with cortantiinin.
        If esq = 0 Then
            razon = "√2"
            cortantiinin = 1.4142135623730951
            Label161.Text = "_"
            espacio = ""
        End If

        ' SelectedIndex 0 and 1 both take the interior formulas. Index 1 only raises vdpar1 to
        ' 1.15.
        If pos < 2 Then
            Label36.Text = "     u1 = 2 * [(π * 2 * d) + b + h] ="


            uefd1 = 2 * (pi * 2 * d + b + h)
            vdpar1 = 1.0

            Label152.Text = espacio + "unef = 2b + 2h + 4l *" + razon + " ="
            uefd0 = 2 * b + 2 * h + 4 * l * cortantiinin

            If p_cb4.SelectedIndex = 1 Then vdpar1 = 1.15
            cortantiend = 6 * d + h
            momentoini = 6 * d + b

            cortantiinex = 2 * l + h
            momentoend = 2 * l + b

            u0 = 2 * (b + h)

            Label176.Text = "        u0 = 2h + 2b ="
        Else
            If pos = 2 Then '/CP-2:esquina                       */
                Label36.Text = "          u1 = [(π * 2 * d) + b' + h] ="


                uefd1 = Val(pi * 2 * d + ancho1 + h)
                vdpar1 = 1.4
                cortantiend = 6 * d + h
                momentoini = 3 * d + b

                cortantiinex = 2 * l + h
                momentoend = l + b


                Label152.Text = espacio + "   unef = 2b + h + 2l *" + razon + " ="
                uefd0 = 2 * b + h + 2 * l * cortantiinin

                u0 = h + 2 * b


                Label176.Text = "          u0 = h + 2b ="


                ' At a corner, 3d replaces 2b when 1.5d < b.
                If 1.5 * d < b Then
                    u0 = h + 3 * d


                    Label176.Text = "          u0 = h + 3d ="
                End If
            Else                                             'CP-1:borde                        */

                Label36.Text = "u1 = 0.5 * [(π * 2 * d) + b' + h'] ="


                uefd1 = Val(0.5 * (pi * 2 * d + ancho1 + ancho2))
                vdpar1 = 1.5
                cortantiend = 3 * d + h
                momentoini = 3 * d + b

                cortantiinex = l + h
                momentoend = l + b


                Label152.Text = espacio + "        unef = b + h + l *" + razon + " ="
                uefd0 = b + h + l * cortantiinin


                razon = "u0 = "

                margen = ""
                ' At an edge, each side of u0 is limited to 1.5d.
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


        ' The perimeters are scaled by the percentages read above. barras and plantamax are capped
        ' at 100 there.
        uefd1 = uefd1 * barras / 100
        uefd0 = uefd0 * plantamax / 100


        Label35.Text = vdpar1
        Label53.Text = uefd1
        Label160.Text = uefd0


        Label45.Text = cortantiend
        Label46.Text = momentoini
        Label55.Text = cortantiinex
        Label38.Text = momentoend
        Label177.Text = u0


        'PASO 2

        Q = 1 + (0.2 / d) ^ 0.5
        Label52.Text = Q
        'PASO 3
        tau_sd = vdpar1 * vd1end / (1000 * uefd1 * d)


        Label80.Text = tau_sd


        psn = 0.12 * Q * (cuantia * alambre / 10) ^ (1 / 3)

        Label84.Text = psn


        ' A ratio of 1 or more means the strength without reinforcement already covers tau_sd.
        vd1start = psn / tau_sd
        Label87.Text = vd1start
        If vd1start < 1 Then
            Label86.Text = "NECESITA armadura"
        Else
            Label86.Text = "No necesita armadura"
        End If

        '/*****************************************************************************/
        '/*    CÁLCULO ARMADURAS NECESARIAS EN EL RADIO DE UN PUNZONADO                             */
        '/*****************************************************************************/
        AsMN = (ftdtotal / 20) ^ 2 * pi * rho
        Label119.Text = AsMN


        radicando = fct ^ 2 - fct * (cotgteta + cotgtetaeff) + cotgteta * cotgtetaeff
        ' A negative radicand is set to 0 so that ^0.5 stays real.
        If radicando < 0 Then radicando = 0
        u_A = radicando ^ 0.5 / (fct - cotgtetaeff)

        ' The cotangents are kept between 0.5 and 2, the same range that AiSC is held to below.
        If u_A < 1 / 2 Then u_A = 1 / 2
        If u_A > 2 Then u_A = 2


        Label130.Text = u_A

        ' Atan returns radians, so the result is converted to degrees for the label.
        theta_A = Math.Atan(u_A) * 180 / pi
        Label132.Text = theta_A

        AiSC = 1 / Math.Tan(cpyd0 * pi / 180)

        If AiSC < 1 / 2 Then AiSC = 1 / 2
        If AiSC > 2 Then AiSC = 2


        Label140.Text = AiSC

        ' The two branches use different formulas for Qe. The label texts must match the branch
        ' that is taken.
        If AiSC <= u_A Then


            Label134.Text = "2 * cotg θ -1"
            Label125.Text = "2 * cotg θe - 1"


            Qe = (2 * AiSC - 1) / (2 * u_A - 1)
        Else


            Label134.Text = "cotg θ -2"
            Label125.Text = "cotg θe - 2"


            Qe = (AiSC - 2) / (u_A - 2)
        End If


        Label137.Text = Qe

        ' The angles are given in degrees and converted to radians here.
        AsS = 0.9 * d * Math.Sin(angulo * pi / 180) * (AiSC + 1 / Math.Tan(angulo * pi / 180)) * AsMN / s * ftd * 10
        Label97.Text = AsS

        AsAt = 0.1 * Q * ((0.1 * cuantia * alambre) ^ (1 / 3) - 0.15 * cotgteta) * uefd1 * d * Qe * 1000
        Label94.Text = AsAt

        AsT = AsAt + AsS
        Label99.Text = AsT

        vdcomp = AsT / (vdpar1 * vd1end)
        Label145.Text = vdcomp

        If vdcomp < 1 Then
            Label146.Text = "NO cumple"
        Else
            Label146.Text = "Cumple"
        End If

        Vreal = 0.12 * Q * (0.1 * vdpar0 * alambre) ^ (1 / 3) * uefd0 * d * 1000

        Label164.Text = Vreal
        vd0 = Vreal / vd1end
        Label166.Text = vd0

        If vd0 > 1 Then
            Label167.Text = "Cumple"
        Else
            Label167.Text = "NO cumple"
        End If

        Vreal2 = 0.3 * ancho * u0 * d * 1000

        Label171.Text = Vreal2

        vd = Vreal2 / (vdpar1 * vd1end)
        Label175.Text = vd

        If vd > 1 Then
            Label174.Text = "Cumple"
        Else
            Label174.Text = "NO cumple"
        End If

        Label154.Text = 75 * d
        Label155.Text = 50 * d


        ' The limits 75d and 50d are the same values shown in Label154 and Label155.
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

        ' The value shown is the smallest of AsT/vdpar1, Vreal and Vreal2/vdpar1.
        fyltotal = AsT / vdpar1


        If fyltotal > Vreal Then
            fyltotal = Vreal
        End If


        If fyltotal > Vreal2 / vdpar1 Then
            fyltotal = Vreal2 / vdpar1
        End If

        Label190.Text = fyltotal
    End Sub
	

End Class
