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

#Region "PUENTES-AMARILLO"

    Private Sub Dom_Dib_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim dw = 0, dh = 0 'ancho y altura del dibujo

        Dim Lc, Hc, Dc 'magnitudes dibujo
        Dim bex, bey, bdx, bdy As Single
        Dim H0, escalax, escalay, tinc
        Dim xt As Single

        Dim ritin2

        Lc = nval(TextBox53.Text) 'manguera suelo
        Hc = nval(TextBox54.Text) 'Cota amarillo entre rios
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
        Dim depre, ancrio

        bey = 0
        bdy = H0 * escalay

        If cota <= 100 Then
            ancrio = cota - 100
            depre = -100
        ElseIf cota <= 135 Then
            ancrio = cota - 100
            depre = -100
        ElseIf cota <= 235 Then ' segun norma!
            ancrio = 35
            depre = cota - 235
        ElseIf cota <= 245 Then 'tramo 235-245
            ancrio = 35
            depre = 0
            bdy = escalay * (H0 + ((Lc - H0) * (cota - 235)) / 10)
        Else
            ' At cota 280 both ends meet at 20.
            ancrio = 35 - ((cota - 245) * 15) / 35
            depre = ((cota - 245) * 20) / 35
            bdy = Lc * escalay
        End If

        bex = (ancrio + 100) * escalax
        bdx = (depre + 100) * escalax
        g.DrawLine(Pens.Black, bex, bey, bdx, bdy)


        Label393.Text = ancrio / 10
        Label393.Location = New Point(Dom_dib.Left + (ancrio + 100) * escalax, Dom_dib.Top - Label393.Height)

        Label392.Text = depre / 10
        Label392.Location = New Point(Dom_dib.Left + (depre + 100) * escalax, Dom_dib.Top + Dom_dib.Height)

        ' A True comparison converts to -1 in VB, so past 235 this adds (Lc - H0) * (cota - 235) /
        ' 10 to H0. The tiny addend keeps the divisor nonzero when ancrio equals depre.
        tinc = ancrio * (H0 - (Lc - H0) * (cota - 235) / 10 * (cota > 235)) / ((ancrio - depre) + 0.00000001)
        Label394.Text = tinc
        ' Each True condition is -1, so the label drops by tinc * escalay while 0 < tinc <= Lc,
        ' drops by Lc * escalay above Lc, and stays at the top otherwise.
        Label394.Location = New Point(Dom_dib.Left + Dom_dib.Width, Dom_dib.Top - Label394.Height - (tinc * escalay * ((tinc > 0) And (tinc <= Lc))) - (Lc * escalay * (tinc > Lc)))

        '////////amarillo(dibujo)
        xt = Lc * escalay 'inicio linea
        g.DrawLine(Pens.Beige, 120 * escalax, 0, 120 * escalax, xt)

        'PARAMETROS AMARILLO X
        If ancrio > 0 Then
            ritin2 = (ancrio - 20) * (H0 + -(cota > 235) * (Lc - H0) * (cota - 235) / 10) / ((ancrio - depre) + 0.00000001)

            If ritin2 > 100 Then ritin2 = 100
            Label395.Text = ritin2


            'puente amarillo(dibujo)
            bey = ritin2 * escalay
            g.DrawLine(Pens.SeaGreen, 100 * escalax, bey, 135 * escalax, bey)
            g.DrawLine(Pens.SeaGreen, 120 * escalax, 0, 120 * escalax, bey)


            '///////////////////////////////////
            ' parabola
            '//////////////////////
            bex = 80 * escalax
            bey = (2 * ritin2 - tinc) * escalay

            bdx = 40 * escalax
            bdy = 2 * (tinc - ritin2) * escalay

            cota = 90 'altura max.

            'parametro
            Dim a, x

            bex = 20
            bey = ritin2

            ' Chosen so 20 - a * d^2 reaches 0 at d = tinc - ritin2. It is computed before tinc is
            ' clamped.
            a = 20 / (tinc - ritin2) ^ 2

            'en la distancia en x que se pueda, un arco de parabola
            If tinc - ritin2 > 1 Then tinc = ritin2 + 1 'solo si la diferencia es mayor que 1

            For x = 0 To (tinc - ritin2) Step 0.001
                bdx = (20 - a * (x ^ 2))
                bdy = ritin2 + x

                ' bex and bey hold the previous point in drawing units. They are scaled here and
                ' reset after drawing, and the first point is (20, ritin2).
                bex = (bex + 100) * escalax
                bey = bey * escalay

                bdx = (bdx + 100) * escalax
                bdy = bdy * escalay

                g.DrawLine(Pens.SeaGreen, bex, bey, bdx, bdy)

                bex = 20 - (x ^ 2) * a
                bey = ritin2 + x

            Next


        End If
    End Sub


#End Region


End Class
