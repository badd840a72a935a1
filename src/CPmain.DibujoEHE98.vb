Imports System.Drawing
Imports System.Math
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    Friend WithEvents p_cb4 As System.Windows.Forms.ComboBox
    Friend WithEvents P_tb07 As System.Windows.Forms.TextBox
    Friend WithEvents P_tb06 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label

    'VARIABLES GLOBALES
    Dim fesc As Object
    Dim b As Object
    Dim h As Object
    Dim d As Object
    Dim l As Object
    Dim pos As Object
    Dim esq As Object
    Dim p As Object
    Dim s As Object
    Dim t As Object
    ''' <summary>
    ''' GDI+ y grows downward, so offsets subtracted from oy lie above the column and added ones
    ''' lie below it.
    ''' </summary>
    Private Sub P2_Dib_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        'PARA LA PRIMERA EJECUCIÓN DE P2_DIb_Paint()
        Dim g As System.Drawing.Graphics = e.Graphics      'herramienta de dibujo
        Static n = 0
        ox = nval(TextBox11.Text) : oy = nval(TextBox12.Text)
        'if es : esc es un multiplicador para pasar el dibujo a otra escala de tamaño
        'el tamaño nominal del dibujo representa a la escala nominal=1
        n += 1
        ' Example: a scale of 2 with fesc = 1.5 draws one unit as 3 pixels.
        esc = nval(ComboBox2.Text) * fesc 'multiplicador para pasar el dibujo a otra escala de tamaño
        If ox > 330 Then ox = 330 'evita que el dibujo se salga por derecha
        If ox < 0 Then ox = 0 'evita que el dibujo se salga por izquierda
        If oy > 164 Then oy = 164 'evita que el dibujo se salga por debajo
        If oy < 0 Then oy = 0 'evita que el dibujo se salga por arriba
        ' Every paint starts from a blank surface; without this, earlier sketches would stay
        ' visible under the new one.
        g.Clear(Color.White)
        'Dibujo del pilar
        Dim xc, yc, wc, hc As Single, p1 As Pen
        xc = ox : yc = oy : wc = nval(P_tb06.Text) * esc : hc = nval(P_tb07.Text) * esc
        g.DrawRectangle(Pens.Black, xc, yc, wc, hc)
        '____________________________________________FIN______________________________________________________

        'Borde de la losa en fachada y en esquina
        xc = ox - 1000 * esc : yc = oy - 1000 * esc : wc = 1000 * esc : hc = 2000 * esc
        ' Indices 2 and 3 fill the slab edge left of the origin; only index 3 also fills the block
        ' above the column.
        If p_cb4.SelectedIndex > 1 Then g.FillRectangle(Brushes.DarkGray, xc, yc, wc, hc)
        xc = ox : yc = oy - 1000 * esc : wc = 1000 * esc : hc = 1000 * esc
        If p_cb4.SelectedIndex = 3 Then g.FillRectangle(Brushes.DarkGray, xc, yc, wc, hc)
        '____________________________________________FIN______________________________________________________

        'Perímetro crítico: lado superior
        xc = ox : yc = oy - 2 * nval(Label48.Text) * esc : wc = xc + b * esc : hc = yc
        ' For pos 2 the top edge starts at the larger of 0.5·b and b − 1.5·d; with b = 10 and d =
        ' 2 it starts at 7, not 5.
        If pos = 2 Then
            xc = ox + b * 0.5 * esc
            If 1.5 * d < 0.5 * b Then xc = ox + (b - 1.5 * d) * esc
        End If
        If pos < 3 Then g.DrawLine(Pens.Blue, xc, yc, wc, hc) 'DIB DERECHO (Negativo)
        'centro arco1
        xc = ox + (b - 2 * d) * esc : yc = oy - 2 * d * esc
        'ancho y alto del arco1
        wc = 4 * d * esc + 0.001
        ' The 0.001 added above keeps the arc's bounding square above zero size when d is 0. When
        ' pos >= 3 skips this arc, xc and wc still feed the next step: xc + wc puts the right edge
        ' at x = ox + (b + 2d)·esc.
        If pos < 3 Then g.DrawArc(Pens.Blue, xc, yc, wc, wc, 270, 90) 'dib. arco1 desde el origen de coordenadas, hacia la derecha 90° (positivo)

        'Perímetro crítico: lado derecho
        xc += wc : yc = oy : wc = xc : hc = yc + h * esc
        ' Same rule on the vertical axis: with h = 10 and d = 2 the right edge starts 7 units
        ' below oy.
        If pos = 3 Then
            yc = oy + h * 0.5 * esc
            If 1.5 * d < 0.5 * h Then yc = oy + (h - 1.5 * d) * esc
        End If
        g.DrawLine(Pens.Blue, xc, yc, wc, hc) 'DIB. INFERIOR (Positivo)
        'centro arco2
        xc = ox + (b - 2 * d) * esc : yc = oy + (h - 2 * d) * esc
        'ancho y alto del arco2
        wc = 4 * d * esc + 0.001
        'dib. arco2 desde el origen del siguiente lado
        g.DrawArc(Pens.Blue, xc, yc, wc, wc, 0, 90)

        'Perímetro crítico: lado inferior
        xc = ox + b * esc : yc = oy + (h + 2 * d) * esc
        wc = ox : hc = yc
        ' Same rule again, setting where the bottom edge ends when pos > 1.
        If pos > 1 Then
            wc = ox + b * 0.5 * esc
            If 1.5 * d < 0.5 * b Then wc = ox + (b - 1.5 * d) * esc
        End If
        g.DrawLine(Pens.Blue, xc, yc, wc, hc) 'DIB IZQUIERDO (Positivo)

        'Perímetro crítico: lado izquierdo
        If pos < 2 Then
            xc = ox - 2 * d * esc : yc = oy + (h - 2 * d) * esc
            wc = 4 * d * esc + 0.001
            g.DrawArc(Pens.Blue, xc, yc, wc, wc, 90, 90)
            xc = ox - 2 * d * esc : yc = oy + h * esc : wc = xc : hc = oy
            g.DrawLine(Pens.Blue, xc, yc, wc, hc)
            xc = ox - 2 * d * esc : yc = oy - 2 * d * esc
            wc = 4 * d * esc + 0.001
            g.DrawArc(Pens.Blue, xc, yc, wc, wc, 180, 90)
        End If
        '____________________________________________FIN______________________________________________________

        'Perímetro exterior
        If pos < 3 Then
            xc = ox : yc = oy - l * esc : wc = ox + b * esc : hc = yc
            ' With esq = 1 the perimeter turns a square corner; otherwise the next line runs diagonally
            ' from (b, −l) to (b + l, 0), cutting the corner off.
            If esq = 1 Then wc = ox + (b + l) * esc
            g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB. SUPERIOR
            'Este punto es origen del siguiente dibujo
            xc = wc : yc = hc : wc = ox + (b + l) * esc : hc = oy
            g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB. DERECHO
        End If
        ' This right side and the bottom side are drawn for every pos; the top side needs pos < 3
        ' and the left one pos < 2.
        xc = ox + (b + l) * esc : yc = oy : wc = xc : hc = yc + h * esc
        If esq = 1 Then hc = oy + (h + l) * esc
        g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB DERECHO INFERIOR
        xc = wc : yc = hc : wc = ox + b * esc : hc = oy + (h + l) * esc
        g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB. INFERIOR
        'este punto es origen del siguiente dibujo
        xc = wc : yc = hc : wc = ox : hc = yc
        g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB IZQUIERDO INFERIOR
        If pos < 2 Then
            xc = wc : yc = hc : wc = ox - l * esc : hc = oy + h * esc
            If esq = 1 Then hc = oy + (h + l) * esc
            g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB IZQUIERDO SUPERIOR
            'este punto es origen del siguiente dibujo
            xc = wc : yc = hc : wc = xc : hc = oy
            If esq = 1 Then hc = oy - l * esc
            g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB IZQUIERDO SUPERIOR
            'este punto es origen del siguiente dibujo
            xc = wc : yc = hc : wc = ox : hc = oy - l * esc
            g.DrawLine(Pens.Cyan, xc, yc, wc, hc) 'DIB SUPERIOR
        End If
        '____________________________________________FIN______________________________________________________

        'Perímetros de armado de punzonamiento
        p1 = New Pen(Color.DarkGray, 1)
        p1.DashStyle = Drawing2D.DashStyle.Dash
        Dim i
        ' Each pass draws one dashed outline (p + s·i)/100 units outside the column; with p = 50, s
        ' = 25 and t = 3 the offsets are 0.5, 0.75 and 1. With t of 0 or less none is drawn.
        For i = 0 To t - 1
            'línea superior 1:p (derecha)
            xc = ox : yc = oy - ((p + s * i) * esc) / 100 : wc = ox + b * esc : hc = yc
            ' With esq = 1 each outline is lengthened by its offset at both ends so neighbouring
            ' sides meet at the corners.
            If esq = 1 Then xc = ox - ((p + s * i) * esc) / 100 : wc = ox + (b + (p + s * i) / 100) * esc
            g.DrawLine(p1, xc, yc, wc, hc) 'dib límite exterior 
            'este punto es origen del siguiente dibujo
            xc = ox + (b + (p + s * i) / 100) * esc : yc = oy : wc = xc : hc = oy + h * esc
            If esq = 1 Then yc = oy - ((p + s * i) * esc) / 100 : hc = oy + (h + (p + s * i) / 100) * esc
            g.DrawLine(p1, xc, yc, wc, hc) 'dib. lateral derech
            'línea inferior 1:p (derech)
            xc = ox + b * esc : yc = oy + (h + ((p + s * i) / 100)) * esc : wc = ox : hc = yc
            If esq = 1 Then xc = ox + (b + (p + s * i) / 100) * esc : wc = ox - ((p + s * i) / 100) * esc
            g.DrawLine(p1, xc, yc, wc, hc) 'dib borde externo
            'dib. lateral izquierdo
            xc = ox - ((p + s * i) * esc) / 100 : yc = oy + h * esc : wc = xc : hc = oy
            If esq = 1 Then yc = oy + (h + (p + s * i) / 100) * esc : hc = oy - ((p + s * i) * esc) / 100
            g.DrawLine(p1, xc, yc, wc, hc)
        Next
        p1.Dispose()
        '____________________________________________FIN______________________________________________________

        'Texto de la versión sin registrar
        Using letra As New Font(pl(5).Font.Name, ppl(5, 4) * fesc * 1.6, pl(5).Font.Style)
            e.Graphics.DrawString(f_noreg, letra, Brushes.Black, 0, 0)
        End Using
    End Sub

End Class
