Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

#Region "VARIOS"

    Private Sub P_TextChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles px07.TextChanged, px13.TextChanged, px10.TextChanged, px17.TextChanged, px16.TextChanged, px15.TextChanged, px09.TextChanged, px14.TextChanged, px12.TextChanged, px11.TextChanged, pc06.TextChanged, ph02.CheckedChanged, px08.TextChanged, pc04.TextChanged, px03.TextChanged, px02.TextChanged, px04.TextChanged, px05.TextChanged, px06.TextChanged, pc05.TextChanged, pc07.TextChanged, ph01.CheckedChanged, ph00.CheckedChanged, px00.TextChanged, px01.TextChanged, pc03.TextChanged, pc02.TextChanged, px18.TextChanged, px19.TextChanged, pc00.TextChanged, pc01.TextChanged, px20.TextChanged, px21.TextChanged
        ' Handlers can fire while the form is still loading.
        If f_iniciado = 0 Then Return
        If sender.name = "pc01" Or sender.name = "pc00" Then
            a_botones(0, pc00.Text, pc01.Text)
        Else
            P_calcula()
            pp00.Refresh()
        End If
    End Sub
#End Region

#Region "DOMINIOS"

    Private Sub Dom_Dib_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim dw = 0, dh = 0 'ancho y altura del dibujo

        Dim Lc, Hc, Dc 'magnitudes dibujo
        Dim bex, bey, bdx, bdy As Single
        Dim H0, escalax, escalay, prof_neutra
        Dim xt As Single

        Dim prof_2

        Lc = nval(TextBox53.Text) 'canto c
        Hc = nval(TextBox54.Text) 'recubrimiento r
        Dc = nval(ComboBox31.Text)

        ' Keeps dh / Lc from dividing by zero.
        If Lc = 0 Then Lc = 10 ^ -8
        ' Hc and Dc are in thousandths of Lc's unit. For Lc = 10, Hc = 2000, Dc = 400, H0 = 10 -
        ' 1.8 = 8.2.
        H0 = Lc - ((Hc - Dc / 2) / 1000)
        If H0 < 0 Then H0 = 0

        Label374.Text = H0

        dw = Dom_dib.Width - 2
        dh = Dom_dib.Height

        ' The drawing spans 135 units across, with the vertical axis at 100.
        escalax = dw / 135
        escalay = dh / Lc


        'eje(dibujo)
        g.Clear(Color.Ivory)
        bex = 0
        bey = H0 * escalay
        bdx = dw
        bdy = bey
        g.DrawLine(Pens.Black, bex, bey, bdx, bdy)
        bex = 100 * escalax
        bey = 0
        bdx = bex
        bdy = dh
        g.DrawLine(Pens.Black, bex, bey, bdx, bdy)

        Dim cota = TrackBar1.Value
        Dim eps_s, eps_c

        bey = 0
        bdy = H0 * escalay

        If cota <= 100 Then
            eps_c = cota - 100
            eps_s = -100
        ElseIf cota <= 135 Then
            eps_c = cota - 100
            eps_s = -100
        ElseIf cota <= 235 Then ' segun norma!
            eps_c = 35
            eps_s = cota - 235
        ElseIf cota <= 245 Then 'tramo 235-245
            eps_c = 35
            eps_s = 0
            bdy = escalay * (H0 + ((Lc - H0) * (cota - 235)) / 10)
        Else
            ' At cota 280 both ends meet at 20.
            eps_c = 35 - ((cota - 245) * 15) / 35
            eps_s = ((cota - 245) * 20) / 35
            bdy = Lc * escalay
        End If

        bex = (eps_c + 100) * escalax
        bdx = (eps_s + 100) * escalax
        g.DrawLine(Pens.Black, bex, bey, bdx, bdy)


        Label393.Text = eps_c / 10
        Label393.Location = New Point(Dom_dib.Left + (eps_c + 100) * escalax, Dom_dib.Top - Label393.Height)

        Label392.Text = eps_s / 10
        Label392.Location = New Point(Dom_dib.Left + (eps_s + 100) * escalax, Dom_dib.Top + Dom_dib.Height)

        ' A True comparison converts to -1 in VB, so past 235 this adds (Lc - H0) * (cota - 235) /
        ' 10 to H0. The tiny addend keeps the divisor nonzero when eps_c equals eps_s.
        prof_neutra = eps_c * (H0 - (Lc - H0) * (cota - 235) / 10 * (cota > 235)) / ((eps_c - eps_s) + 0.00000001)
        Label394.Text = prof_neutra
        ' Each True condition is -1, so the label drops by prof_neutra * escalay while 0 <
        ' prof_neutra <= Lc, drops by Lc * escalay above Lc, and stays at the top otherwise.
        Label394.Location = New Point(Dom_dib.Left + Dom_dib.Width, Dom_dib.Top - Label394.Height - (prof_neutra * escalay * ((prof_neutra > 0) And (prof_neutra <= Lc))) - (Lc * escalay * (prof_neutra > Lc)))

        '////////deformación del 2 por mil(dibujo)
        xt = Lc * escalay 'inicio linea
        g.DrawLine(Pens.Beige, 120 * escalax, 0, 120 * escalax, xt)

        'PROFUNDIDAD CON DEFORMACIÓN DEL 2 POR MIL
        If eps_c > 0 Then
            prof_2 = (eps_c - 20) * (H0 + -(cota > 235) * (Lc - H0) * (cota - 235) / 10) / ((eps_c - eps_s) + 0.00000001)

            If prof_2 > 100 Then prof_2 = 100
            Label395.Text = prof_2


            'tramo rectangular del diagrama(dibujo)
            bey = prof_2 * escalay
            g.DrawLine(Pens.SeaGreen, 100 * escalax, bey, 135 * escalax, bey)
            g.DrawLine(Pens.SeaGreen, 120 * escalax, 0, 120 * escalax, bey)


            '///////////////////////////////////
            ' parabola
            '//////////////////////
            bex = 80 * escalax
            bey = (2 * prof_2 - prof_neutra) * escalay

            bdx = 40 * escalax
            bdy = 2 * (prof_neutra - prof_2) * escalay

            cota = 90 'altura max.

            'parametro
            Dim a, x

            bex = 20
            bey = prof_2

            ' Chosen so 20 - a * d^2 reaches 0 at d = prof_neutra - prof_2. It is computed before
            ' prof_neutra is clamped.
            a = 20 / (prof_neutra - prof_2) ^ 2

            'en la distancia en x que se pueda, un arco de parabola
            If prof_neutra - prof_2 > 1 Then prof_neutra = prof_2 + 1 'solo si la diferencia es mayor que 1

            For x = 0 To (prof_neutra - prof_2) Step 0.001
                bdx = (20 - a * (x ^ 2))
                bdy = prof_2 + x

                ' bex and bey hold the previous point in drawing units. They are scaled here and
                ' reset after drawing, and the first point is (20, prof_2).
                bex = (bex + 100) * escalax
                bey = bey * escalay

                bdx = (bdx + 100) * escalax
                bdy = bdy * escalay

                g.DrawLine(Pens.SeaGreen, bex, bey, bdx, bdy)

                bex = 20 - (x ^ 2) * a
                bey = prof_2 + x

            Next


        End If
    End Sub


#End Region


End Class
