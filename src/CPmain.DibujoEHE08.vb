Option Strict Off
Option Explicit On
Partial Public Class CPmain
	Inherits System.Windows.Forms.Form
	
	'------------------------------------------------------------------
	'Dibujo del canal y el resalto
	'------------------------------------------------------------------
	
	'** Rutina de dibujo **
	Private Sub pp00_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pp00.Paint
		Dim h As Object
		'Dimensiones para el dibujo
		Dim ben1Dib, bdiv, dhelim As Object
		Dim r As Graphics = e.Graphics
		
		pox = nval(px20.Text)
		poy = nval(px21.Text)
		
		'Contador de dibujos
		Static nDibujos As Object = 0
		nDibujos = nDibujos + 1
		
		dhelim = nval(pr09.Text)
		bdiv = ph01.Checked
		ben1Dib = nval(px05.Text)
		
		Dim alt1 As Object
		If bdiv Then
			alt1 = nval(px05.Text)
		Else
			alt1 = nval(px06.Text)
		End If
		
		Dim lp2 As System.Drawing.Pen
		Dim x1, y1, dist00 As Object
		'Dimensiones del canal (editables):
		Dim bdiv3 As Object = pc05.SelectedIndex
		' VB's True is -1, so negating it gives 1 when ph02 is checked and 0 otherwise. The later
		' tests compare esq with 1.
		esq = -ph02.Checked
		t = nval(px15.Text)
		
		'Dimensiones del resalto
		pesc = nval(pc07.Text) * fesc
		
		'Coordenadas medidas del resalto (editables):
		Dim dist01 As Object = nval(px12.Text)
		dist00 = nval(px13.Text)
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
		'Dibujo del cajal
		If bdiv Then
			xa = pox
			ya = poy
			' The 0.001 keeps the circle's width positive when ben1Dib is zero. The same holds for
			' the other arcs when dhelim is zero.
			xb = ben1Dib * pesc + 0.001
			yb = xb
			r.DrawArc(Pens.Black, xa, ya, xb, yb, 0, 360)
		Else
			xa = pox
			ya = poy
			xb = ben1Dib * pesc
			yb = alt1 * pesc
			r.DrawRectangle(Pens.Black, xa, ya, xb, yb)
		End If
		
		'Paredes izquierda y derecha del canal
		xa = pox - 1000 * pesc
		ya = poy - 1000 * pesc
		xb = 1000 * pesc
		yb = 2000 * pesc
		' Index 2 or 3 fills a 1000-unit band left of the origin. Index 3 also fills the band
		' above it. These fills come before the outlines, so the lines stay visible on top.
		If bdiv3 > 1 Then r.FillRectangle(Brushes.DarkGray, xa, ya, xb, yb)
		xa = pox
		ya = poy - 1000 * pesc
		xb = 1000 * pesc
		yb = 1000 * pesc
		If bdiv3 = 3 Then r.FillRectangle(Brushes.DarkGray, xa, ya, xb, yb)
		
		If bdiv Then
			'Dibujo círculo
			xa = pox - 2 * dhelim * pesc
			ya = poy - 2 * dhelim * pesc
			xb = (4 * dhelim + ben1Dib) * pesc + 0.001
			If bdiv3 = 3 Then
				xa = pox + (ben1Dib + 2 * dhelim) * pesc
				ya = poy
				xb = xa
				yb = ya + ben1Dib / 2 * pesc
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox
				ya = poy + (ben1Dib + 2 * dhelim) * pesc
				xb = xa + ben1Dib / 2 * pesc
				yb = ya
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox - 2 * dhelim * pesc
				ya = poy - 2 * dhelim * pesc
				xb = (4 * dhelim + ben1Dib) * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 0, 90)
			ElseIf bdiv3 = 2 Then
				xa = pox
				ya = poy - 2 * dhelim * pesc
				xb = xa + ben1Dib / 2 * pesc
				yb = ya
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox
				ya = poy + (ben1Dib + 2 * dhelim) * pesc
				xb = xa + ben1Dib / 2 * pesc
				yb = ya
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox - 2 * dhelim * pesc
				ya = poy - 2 * dhelim * pesc
				xb = (4 * dhelim + ben1Dib) * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 270, 180)
			Else
				xa = pox - 2 * dhelim * pesc
				ya = poy - 2 * dhelim * pesc
				xb = (4 * dhelim + ben1Dib) * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 0, 360)
			End If
		Else
			'Dibujo del cajal
			xa = pox
			ya = poy - 2 * dhelim * pesc
			xb = xa + ben1Dib * pesc
			yb = ya
			If bdiv3 < 3 Then r.DrawLine(Pens.Blue, xa, ya, xb, yb)
			xa = pox + (ben1Dib - 2 * dhelim) * pesc
			ya = poy - 2 * dhelim * pesc
			xb = 4 * dhelim * pesc + 0.001
			If bdiv3 < 3 Then r.DrawArc(Pens.Blue, xa, ya, xb, xb, 270, 90)
			
			' This moves xa to the far side of the corner arc. For example, ben1Dib=3 and
			' dhelim=0.5 give pox + 4*pesc, the outer wall line.
			xa += xb
			ya = poy
			xb = xa
			yb = ya + alt1 * pesc
			r.DrawLine(Pens.Blue, xa, ya, xb, yb)
			xa = pox + (ben1Dib - 2 * dhelim) * pesc
			ya = poy + (alt1 - 2 * dhelim) * pesc
			xb = 4 * dhelim * pesc + 0.001
			r.DrawArc(Pens.Blue, xa, ya, xb, xb, 0, 90)
			
			xa = pox + ben1Dib * pesc
			ya = poy + (alt1 + 2 * dhelim) * pesc
			xb = pox
			yb = ya
			r.DrawLine(Pens.Blue, xa, ya, xb, yb)
			
			If bdiv3 < 2 Then
				xa = pox - 2 * dhelim * pesc
				ya = poy + (alt1 - 2 * dhelim) * pesc
				xb = 4 * dhelim * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 90, 90)
				
				xa = pox - 2 * dhelim * pesc
				ya = poy + alt1 * pesc
				xb = xa
				yb = poy
				r.DrawLine(Pens.Blue, xa, ya, xb, yb)
				xa = pox - 2 * dhelim * pesc
				ya = poy - 2 * dhelim * pesc
				xb = 4 * dhelim * pesc + 0.001
				r.DrawArc(Pens.Blue, xa, ya, xb, xb, 180, 90)
			End If
		End If
		
		'Canal
		If bdiv3 < 3 Then
			xa = pox
			ya = poy - l * pesc
			xb = pox + ben1Dib * pesc
			yb = ya
			' With square corners, the top line runs out to the corner. Otherwise the next line
			' draws a diagonal chamfer of size l.
			If esq = 1 Then xb = pox + (ben1Dib + l) * pesc
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
			xa = xb
			ya = yb
			xb = pox + (ben1Dib + l) * pesc
			yb = poy
			r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		End If
		
		xa = pox + (ben1Dib + l) * pesc
		ya = poy
		xb = xa
		yb = poy + alt1 * pesc
		If esq = 1 Then yb = poy + (alt1 + l) * pesc
		r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		xa = xb
		ya = yb
		xb = pox + ben1Dib * pesc
		yb = poy + (alt1 + l) * pesc
		r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		xa = xb
		ya = yb
		xb = pox
		yb = ya
		r.DrawLine(Pens.Cyan, xa, ya, xb, yb)
		If bdiv3 < 2 Then
			xa = xb
			ya = yb
			xb = pox - l * pesc
			yb = poy + alt1 * pesc
			If esq = 1 Then yb = poy + (alt1 + l) * pesc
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
		
		lp2 = New System.Drawing.Pen(Color.DarkGray, 1)
		lp2.DashStyle = Drawing2D.DashStyle.Dash
		
		' Draws t dashed outlines, and none when t is 0. The offsets are in hundredths. For
		' example, dist00=50 and dist01=25 give 0.5, 0.75 and 1.0 units.
		For h = 0 To t - 1
			xa = pox
			ya = poy - (dist00 + dist01 * h) * pesc / 100
			xb = pox + ben1Dib * pesc
			yb = ya
			If esq = 1 Then
				xa = pox - (dist00 + dist01 * h) * pesc / 100
				xb = pox + (ben1Dib + (dist00 + dist01 * h) / 100) * pesc
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
			
			xa = pox + (ben1Dib + (dist00 + dist01 * h) / 100) * pesc
			ya = poy
			xb = xa
			yb = poy + alt1 * pesc
			If esq = 1 Then
				ya = poy - (dist00 + dist01 * h) * pesc / 100
				yb = poy + (alt1 + (dist00 + dist01 * h) / 100) * pesc
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
			
			xa = pox + ben1Dib * pesc
			ya = poy + (alt1 + (dist00 + dist01 * h) / 100) * pesc
			xb = pox
			yb = ya
			If esq = 1 Then
				xa = pox + (ben1Dib + (dist00 + dist01 * h) / 100) * pesc
				xb = pox - (dist00 + dist01 * h) / 100 * pesc
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
			
			xa = pox - (dist00 + dist01 * h) * pesc / 100
			ya = poy + alt1 * pesc
			xb = xa
			yb = poy
			If esq = 1 Then
				ya = poy + (alt1 + (dist00 + dist01 * h) / 100) * pesc
				yb = poy - (dist00 + dist01 * h) * pesc / 100
			End If
			r.DrawLine(lp2, xa, ya, xb, yb)
		Next h
		lp2.Dispose()
		
		' Restoring the origin keeps the next paint from scaling the already scaled values by fesc
		' again.
		pox = x1
		poy = y1
		
		'Mensaje de imagen no disponible en la versión sin reigstrar
		If pr38.Text = "" Then
			r.Clear(Color.White)
			Using letra As New Font(pl(5).Font.Name, ppl(5, 4) * fesc * 1.6, pl(5).Font.Style)
				e.Graphics.DrawString(vbLf & vbLf & vbLf & "    Imagen no disponible en esta versión." & vbLf & "En la versión gratuita no están disponibles" & vbLf & "              el 5% de los resultados.", letra, Brushes.Black, 0, 0)
			End Using
		End If
		
		' f_noreg is printed at the top left on every paint, whether pr38 is filled or not.
		Using letra As New Font(pl(5).Font.Name, ppl(5, 4) * fesc * 1.6, pl(5).Font.Style)
			e.Graphics.DrawString(f_noreg, letra, Brushes.Black, 0, 0)
		End Using
	End Sub
	
	'------------------------------------------------------------------
	
End Class
