' Paints a plan view of the column on pp00: the column outline (circle or rectangle), shaded slab
' beyond its free edges, a blue critical perimeter at 2*canto_util with rounded corners, a cyan
' exterior perimeter at offset l, and t dashed reinforcement outlines. Every paint reads the
' geometry again from the form's controls, scales it by pesc and places it from the origin
' pox/poy. The shared fields pox and poy are clamped and scaled in place while drawing, then
' restored. The value of posicion decides which sides face a slab edge, and so which segments are
' skipped.
Option Strict Off
Option Explicit On
Partial Public Class CPmain
	Inherits System.Windows.Forms.Form
	
	'------------------------------------------------------------------
	'Dibujo del pilar y sus perímetros
	'------------------------------------------------------------------
	
	'** Rutina de dibujo **
	Private Sub pp00_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pp00.Paint
		Dim h As Object
		'Dimensiones para el dibujo
		Dim ancho_b, circular, canto_util As Object
		Dim r As Graphics = e.Graphics
		
		' pox and poy are shared fields. They are saved in x1/y1 before being clamped and scaled,
		' and are put back at the end.
		pox = nval(px20.Text)
		poy = nval(px21.Text)
		
		'Contador de dibujos
		Static nDibujos As Object = 0
		nDibujos = nDibujos + 1
		
		canto_util = nval(pr09.Text)
		circular = ph01.Checked
		ancho_b = nval(px05.Text)
		
		Dim canto_h As Object
		' A circular column uses px05 as its diameter for both dimensions, so canto_h equals
		' ancho_b and the rectangular perimeters below form a square around the circle.
		If circular Then
			canto_h = nval(px05.Text)
		Else
			canto_h = nval(px06.Text)
		End If
		
		Dim lp2 As System.Drawing.Pen
		Dim x1, y1, dist_primero As Object
		'Posición del pilar:
		Dim posicion As Object = pc05.SelectedIndex
		' In VB, True converts to -1, so negating it gives esq = 1 when ph02 is checked and 0
		' otherwise; later code tests esq = 1.
		esq = -ph02.Checked
		t = nval(px15.Text)
		
		'Escala del dibujo
		pesc = nval(pc07.Text) * fesc
		
		'Separación y distancia al primer perímetro de armado:
		Dim separacion As Object = nval(px12.Text)
		dist_primero = nval(px13.Text)
		' With Option Strict Off, the text in l is converted to a number wherever it is used in
		' the offsets below.
		l = pr21.Text
		
		'Guarda el origen de coordenadas
		x1 = pox
		y1 = poy
		
		'Coordenadas del origen (editables):
		If pox > 330 Then pox = 330
		If pox < 0 Then pox = 0
		If poy > 250 Then poy = 250
		If poy < 0 Then poy = 0
		
		r.Clear(Color.White)
		
		pox = pox * fesc
		poy = poy * fesc
		
		Dim xa, ya, xb, yb As Single
		'Dibujo del pilar
		If circular Then
			xa = pox
			ya = poy
			' The 0.001 keeps the circle's width positive when ancho_b is zero. The same holds for
			' the other arcs when canto_util is zero.
			xb = ancho_b * pesc + 0.001
			yb = xb
			r.DrawArc(Pens.Black, xa, ya, xb, yb, 0, 360)
		Else
			xa = pox
			ya = poy
			xb = ancho_b * pesc
			yb = canto_h * pesc
			r.DrawRectangle(Pens.Black, xa, ya, xb, yb)
		End If
		
		'Borde de la losa en fachada y en esquina
		xa = pox - 1000 * pesc
		ya = poy - 1000 * pesc
		xb = 1000 * pesc
		yb = 2000 * pesc
		If posicion > 1 Then r.FillRectangle(Brushes.DarkGray, xa, ya, xb, yb)
		xa = pox
		ya = poy - 1000 * pesc
		xb = 1000 * pesc
		yb = 1000 * pesc
		If posicion = 3 Then r.FillRectangle(Brushes.DarkGray, xa, ya, xb, yb)
		
		If circular Then
			'Dibujo círculo
			xa = pox - 2 * canto_util * pesc
			ya = poy - 2 * canto_util * pesc
			xb = (4 * canto_util + ancho_b) * pesc + 0.001
			' For the corner case, only the lower-right quarter is drawn (GDI+ angles run
			' clockwise from the x axis, 0 to 90). Two straight segments join its right and bottom
			' points back to the slab edges at y=poy and x=pox.
			If posicion = 3 Then
				xa = pox + (ancho_b + 2 * canto_util) * pesc
				ya = poy
				xb = xa
				yb = ya + ancho_b / 2 * pesc
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox
				ya = poy + (ancho_b + 2 * canto_util) * pesc
				xb = xa + ancho_b / 2 * pesc
				yb = ya
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox - 2 * canto_util * pesc
				ya = poy - 2 * canto_util * pesc
				xb = (4 * canto_util + ancho_b) * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 0, 90)
			ElseIf posicion = 2 Then
				xa = pox
				ya = poy - 2 * canto_util * pesc
				xb = xa + ancho_b / 2 * pesc
				yb = ya
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox
				ya = poy + (ancho_b + 2 * canto_util) * pesc
				xb = xa + ancho_b / 2 * pesc
				yb = ya
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox - 2 * canto_util * pesc
				ya = poy - 2 * canto_util * pesc
				xb = (4 * canto_util + ancho_b) * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 270, 180)
			Else
				xa = pox - 2 * canto_util * pesc
				ya = poy - 2 * canto_util * pesc
				xb = (4 * canto_util + ancho_b) * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 0, 360)
			End If
		Else
			'Perímetro crítico del pilar rectangular
			xa = pox
			ya = poy - 2 * canto_util * pesc
			xb = xa + ancho_b * pesc
			yb = ya
			' The top segment and the top-right arc are skipped for posicion 3, where the slab
			' edge lies above the column.
			If posicion < 3 Then r.DrawLine(Pens.Blue, xa, ya, xb, yb)
			xa = pox + (ancho_b - 2 * canto_util) * pesc
			ya = poy - 2 * canto_util * pesc
			xb = 4 * canto_util * pesc + 0.001
			If posicion < 3 Then r.DrawArc(Pens.Blue, xa, ya, xb, xb, 270, 90)
			
			' This moves xa to the far side of the corner arc. For example, ancho_b=3 and
			' canto_util=0.5 give pox + 4*pesc, the right side of the
			' perimeter.
			xa += xb
			ya = poy
			xb = xa
			yb = ya + canto_h * pesc
			r.DrawLine(Pens.Blue, xa, ya, xb, yb)
			xa = pox + (ancho_b - 2 * canto_util) * pesc
			ya = poy + (canto_h - 2 * canto_util) * pesc
			xb = 4 * canto_util * pesc + 0.001
			r.DrawArc(Pens.Blue, xa, ya, xb, xb, 0, 90)
			
			xa = pox + ancho_b * pesc
			ya = poy + (canto_h + 2 * canto_util) * pesc
			xb = pox
			yb = ya
			r.DrawLine(Pens.Blue, xa, ya, xb, yb)
			
			' The left side and its two corner arcs are drawn only for positions 0 and 1, because
			' positions 2 and 3 have the slab on the left.
			If posicion < 2 Then
				xa = pox - 2 * canto_util * pesc
				ya = poy + (canto_h - 2 * canto_util) * pesc
				xb = 4 * canto_util * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 90, 90)
				
				xa = pox - 2 * canto_util * pesc
				ya = poy + canto_h * pesc
				xb = xa
				yb = poy
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox - 2 * canto_util * pesc
				ya = poy - 2 * canto_util * pesc
				xb = 4 * canto_util * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 180, 90)
			End If
		End If
		
		'Perímetro exterior
		If posicion < 3 Then
			xa = pox
			ya = poy - l * pesc
			xb = pox + ancho_b * pesc
			yb = ya
			If esq = 1 Then xb = pox + (ancho_b + l) * pesc
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
			xa = xb
			ya = yb
			xb = pox + (ancho_b + l) * pesc
			yb = poy
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		End If
		
		' The right side and the bottom of the exterior perimeter are drawn for every posicion.
		xa = pox + (ancho_b + l) * pesc
		ya = poy
		xb = xa
		yb = poy + canto_h * pesc
		If esq = 1 Then yb = poy + (canto_h + l) * pesc
		r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		xa = xb
		ya = yb
		xb = pox + ancho_b * pesc
		yb = poy + (canto_h + l) * pesc
		r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		xa = xb
		ya = yb
		xb = pox
		yb = ya
		r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		If posicion < 2 Then
			xa = xb
			ya = yb
			xb = pox - l * pesc
			yb = poy + canto_h * pesc
			If esq = 1 Then yb = poy + (canto_h + l) * pesc
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
			xa = xb
			ya = yb
			xb = xa
			yb = poy
			If esq = 1 Then yb = poy - l * pesc
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
			xa = xb
			ya = yb
			xb = pox
			yb = poy - l * pesc
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		End If
		
		' lp2 is created on each paint and disposed after the loop, unlike the stock Pens.
		lp2 = New System.Drawing.Pen(Color.DarkGray, 1)
		lp2.DashStyle = Drawing2D.DashStyle.Dash
		
		' Draws t dashed outlines, and none when t is 0. The offsets are in hundredths. For
		' example, dist_primero=50 and separacion=25 give 0.5, 0.75 and 1.0 units.
		For h = 0 To t - 1
			xa = pox
			ya = poy - (dist_primero + separacion * h) * pesc / 100
			xb = pox + ancho_b * pesc
			yb = ya
			' With esq = 1, each dashed side is extended by its own offset at both ends, so the
			' four sides close into a rectangle; otherwise each side spans only the column face.
			' Dashed lines go on all four sides whatever posicion is.
			If esq = 1 Then
				xa = pox - (dist_primero + separacion * h) * pesc / 100
				xb = pox + (ancho_b + (dist_primero + separacion * h) / 100) * pesc
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
			
			xa = pox + (ancho_b + (dist_primero + separacion * h) / 100) * pesc
			ya = poy
			xb = xa
			yb = poy + canto_h * pesc
			If esq = 1 Then
				ya = poy - (dist_primero + separacion * h) * pesc / 100
				yb = poy + (canto_h + (dist_primero + separacion * h) / 100) * pesc
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
			
			xa = pox + ancho_b * pesc
			ya = poy + (canto_h + (dist_primero + separacion * h) / 100) * pesc
			xb = pox
			yb = ya
			If esq = 1 Then
				xa = pox + (ancho_b + (dist_primero + separacion * h) / 100) * pesc
				xb = pox - (dist_primero + separacion * h) / 100 * pesc
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
			
			xa = pox - (dist_primero + separacion * h) * pesc / 100
			ya = poy + canto_h * pesc
			xb = xa
			yb = poy
			If esq = 1 Then
				ya = poy + (canto_h + (dist_primero + separacion * h) / 100) * pesc
				yb = poy - (dist_primero + separacion * h) * pesc / 100
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
		Next h
		lp2.Dispose()
		
		' This restores the values as entered, undoing both the clamping and the scaling.
		pox = x1
		poy = y1
		
		'Mensaje de imagen no disponible en la versión sin reigstrar
		If pr38.Text = "" Then
			r.Clear(Color.White)
			Using letra As New Font(pl(5).Font.Name, ppl(5, 4) * fesc * 1.6, pl(5).Font.Style)
				e.Graphics.DrawString(vbLf & vbLf & vbLf & "    Imagen no disponible en esta versión." & vbLf & "En la versión gratuita no están disponibles" & vbLf & "              el 5% de los resultados.", letra, Brushes.Black, 0, 0)
			End Using
		End If
		
		' f_noreg is written at the top-left on every paint, in pl(5)'s font, sized from ppl(5, 4)
		' times fesc times 1.6.
		Using letra As New Font(pl(5).Font.Name, ppl(5, 4) * fesc * 1.6, pl(5).Font.Style)
			e.Graphics.DrawString(f_noreg, letra, Brushes.Black, 0, 0)
		End Using
	End Sub
	
	'------------------------------------------------------------------
	
End Class
