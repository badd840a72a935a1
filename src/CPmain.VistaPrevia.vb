' Renders a scaled print preview of the form's data-entry tabs, and keeps a drawing area repainted
' as its inputs change. Imp_area_Paint picks the tab selected in f_t00 and snapshots that tab's
' drawing control into a bitmap. It then writes the relevant controls' text over the snapshot as
' plain black strings, so only the image and the text reach the preview. Positions and font sizes
' come from arrays that must stay index-aligned with their control arrays and with the tot*
' counts, and every coordinate goes through the same margin offsets and scale factor ke.
' Dom_TextChange only forces Dom_dib to repaint when one of its bound inputs changes.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    '
    Public Sub Imp_area_Paint(sender As Object, _
                          e As System.Windows.Forms.PaintEventArgs)
        Dim m, o, q, r
        ' ke converts stored coordinates and font sizes into preview units; the drawn image, text
        ' positions and font sizes are all multiplied by it.
        Dim ke = CPimprimir.ieprev * CPimprimir.ieimp
        q = CPimprimir.im_sup / CPimprimir.ieimp
        ' The margins are divided by ieimp so that, once multiplied by ke, only ieprev scales
        ' them. For example, im_iz 20, ieimp 2 and ieprev 0.5 give o = 10 and ke = 1, so a control
        ' stored at x 30 is drawn at 40.
        o = CPimprimir.im_iz / CPimprimir.ieimp
        Dim impab, impal, impx As Integer
        Dim ccad
        Dim fstr As New StringFormat
        ' Tab 0 reads the pl/pc/pg/pr/px/ph arrays, where each row holds x in column 0, y in
        ' column 1 and font size in column 4.
        If f_t00.SelectedIndex = 0 Then
            Dim Im As New Bitmap(pp00.Width, pp00.Height)
            pp00.DrawToBitmap(Im, New Rectangle(0, 0, _
                              pp00.Width, pp00.Height))
            ' The origin is floored with Int. The width and height below use implicit Integer
            ' conversion, which rounds instead of truncating.
            impab = Int((o + ppp(0, 0)) * ke)
            impal = Int((q + ppp(0, 1)) * ke)
            impx = (pp00.Width * ke)
            Dim impy As Integer = (pp00.Height * ke)
            e.Graphics.DrawImage(Im, impab, impal, _
                                 impx, impy)
            Im.Dispose()
            'Etiquetas:
            For m = 0 To 2 'tipo leyenda de labels
                ' These three labels are drawn at their own stored coordinates with no group
                ' offset.
                e.Graphics.DrawString(pl(m).Text, _
                    New Font(pl(m).Font.Name, _
                    ppl(m, 4) * ke,
                    pl(m).Font.Style),
                    Brushes.Black, _
                    (o + ppl(m, 0)) * ke, _
                    (q + ppl(m, 1)) * ke, _
                    New StringFormat)
            Next m
            For m = 0 To 1 'tipo cuenta en combo
                ' The first two combos get fonts 20 percent above their stored size, so stored
                ' size 10 with ke 1 draws at 12.
                e.Graphics.DrawString(pc(m).Text, _
                    New Font(pc(m).Font.Name, _
                    ppc(m, 4) * ke * 1.2,
                    pc(m).Font.Style),
                    Brushes.Black, _
                    (o + ppc(m, 0)) * ke, _
                    (q + ppc(m, 1)) * ke, _
                    New StringFormat)
            Next m
            ' Each group's caption is drawn first. Every label, result, combo, text box and check
            ' box it contains is then drawn relative to the group, by adding the group's stored x
            ' and y to the control's own.
            For r = 0 To (totpg - 1)
                e.Graphics.DrawString(pg(r).Text, _
                    New Font(pg(r).Font.Name, _
                    ppg(r, 4) * ke,
                    pg(r).Font.Style),
                    Brushes.Black, _
                    (o + ppg(r, 0)) * ke, _
                    (q + ppg(r, 1)) * ke, _
                    fstr)
                For m = 0 To (totpl - 1) 'si lbl pertenece a pg(r)
                    If pg(r).Contains(pl(m)) Then
                        e.Graphics.DrawString( _
                            pl(m).Text, _
                            New Font( _
                            pl(m).Font.Name, _
                            ppl(m, 4) * ke, _
                            pl(m).Font.Style), _
                            Brushes.Black, _
                            (o + ppl(m, 0) + _
                            ppg(r, 0)) * ke, _
                            (q + ppl(m, 1) + _
                            ppg(r, 1)) * ke, _
                            New StringFormat)
                    End If
                Next m
                For m = 0 To (totpr - 1) 'si resultado pertenece a pg(r)
                    If pg(r).Contains(pr(m)) Then
                        Dim pr2 As String
                        ' A result whose nval is nonzero is cut to its first 8 characters, so
                        ' 3.14159265 previews as 3.141592. Text with a zero nval is drawn whole.
                        If nval(pr(m).Text) <> 0 Then
                            pr2 = Mid(pr(m).Text, 1, 8)
                        Else
                            pr2 = pr(m).Text
                        End If
                        e.Graphics.DrawString( _
                            pr2, _
                            New Font( _
                            pr(m).Font.Name, _
                            ppr(m, 4) * ke, _
                            pr(m).Font.Style), _
                            Brushes.Black, _
                            (o + ppr(m, 0) + _
                            ppg(r, 0)) * ke, _
                            (q + ppr(m, 1) + _
                            ppg(r, 1)) * ke, _
                            New StringFormat)
                    End If
                Next m
                ' Combos, text boxes and check boxes are moved down 4 stored units before scaling,
                ' so their text sits lower than a label with the same stored y.
                For m = 0 To (totpc - 1) 'si combo pertenece a pg(r)
                    If pg(r).Contains(pc(m)) Then
                        e.Graphics.DrawString( _
                            pc(m).Text, _
                            New Font( _
                            pc(m).Font.Name, _
                            ppc(m, 4) * ke, _
                            pc(m).Font.Style), _
                            Brushes.Black, _
                            (o + ppc(m, 0) + _
                            ppg(r, 0)) * ke, _
                            (q + ppc(m, 1) + _
                            ppg(r, 1) + 4) * ke, _
                            New StringFormat)
                    End If
                Next m
                For m = 0 To (totpx - 1) 'si tbox pertenece a pg(r)
                    If pg(r).Contains(px(m)) Then
                        e.Graphics.DrawString( _
                            px(m).Text, _
                            New Font( _
                            px(m).Font.Name, _
                            ppx(m, 4) * ke, _
                            px(m).Font.Style), _
                            Brushes.Black, _
                            (o + ppx(m, 0) + _
                            ppg(r, 0)) * ke, _
                            (q + ppx(m, 1) + _
                            ppg(r, 1) + 4) * ke, _
                            New StringFormat)
                    End If
                Next m
                For m = 0 To (totph - 1) 'si chkbox pertenece a pg(r)
                    If pg(r).Contains(ph(m)) Then
                        ' Plain text cannot show a tick, so the caption gets Si or No appended
                        ' according to Checked.
                        ccad = ph(m).Text
                        If ph(m).Checked = True Then
                            ccad = ccad + " Si"
                        Else
                            ccad = ccad + " No"
                        End If
                        e.Graphics.DrawString( _
                            ccad, _
                            New Font( _
                            ph(m).Font.Name, _
                            pph(m, 4) * ke, _
                            ph(m).Font.Style), _
                            Brushes.Black, _
                            (o + pph(m, 0) + _
                            ppg(r, 0)) * ke, _
                            (q + pph(m, 1) + _
                            ppg(r, 1) + 4) * ke, _
                            New StringFormat)
                    End If
                Next m
            Next r
        ElseIf f_t00.SelectedIndex = 1 Then
            ' Tab 1 works from the single p2c array with p2pc, whose indexes are the other way
            ' round: p2pc(0, r) is x, p2pc(1, r) is y and p2pc(4, r) is font size.
            Dim Im As New Bitmap(P2_Dib.Width, P2_Dib.Height)
            P2_Dib.DrawToBitmap(Im, New Rectangle(0, 0, _
                                P2_Dib.Width, P2_Dib.Height))
            For r = 0 To (totp2c - 1)
                ' The first PictureBox-type entry in p2c, which need not be P2_Dib itself, sets
                ' where the snapshot goes. If none is found, impab and impal stay 0 and the image
                ' lands at the page origin.
                If p2c(r).GetType Is P2_Dib.GetType Then
                    impab = Int((o + p2pc(0, r)) * ke)
                    impal = Int((q + p2pc(1, r)) * ke)
                    ' Setting r to totp2c makes Next step past the bound and ends the search.
                    r = totp2c
                End If
            Next r
            impx = (P2_Dib.Width * ke)
            Dim impy As Integer = (P2_Dib.Height * ke)
            e.Graphics.DrawImage(Im, impab, impal, impx, impy)
            Im.Dispose()
            For r = 0 To (totp2c - 1)
                ' Controls placed directly in Punz98 are drawn at their own stored position with
                ' no container offset.
                If p2c(r).Parent.Name = Punz98.Name Then
                    Dim p2ie As Object
                    If p2c(r).Name = p2c1.Name _
                        Or p2c(r).Name = p2c2.Name Then
                        ' p2c1 and p2c2 get the same 1.2 font enlargement as the first two combos
                        ' on tab 0.
                        p2ie = 1.2
                    Else
                        p2ie = 1
                    End If
                    Dim txa As Object = p2c(r).Text
                    If p2c(r).Name = ComboBox2.Name _
                        Or p2c(r).Name = TextBox11.Name _
                        Or p2c(r).Name = TextBox12.Name Then 'caso de control sin texto
                        ' These three controls keep their place in the loop but draw an empty
                        ' string.
                        txa = ""
                    End If
                    e.Graphics.DrawString( _
                    txa, _
                    New Font( _
                    p2c(r).Font.Name, _
                    p2pc(4, r) * ke * p2ie, _
                    p2c(r).Font.Style), _
                    Brushes.Black, _
                    (o + p2pc(0, r)) * ke, _
                    (q + p2pc(1, r)) * ke, _
                    fstr)
                End If

                ' For each GroupBox-type entry, every p2c entry it contains is drawn offset by the
                ' group's p2pc position.
                If p2c(r).GetType Is GroupBox1.GetType Then
                    For m = 0 To (totp2c - 1)
                        If p2c(r).Contains(p2c(m)) Then
                            Dim ntx
                            ' ntx adds 4 stored units of vertical offset for entries of the same
                            ' type as P_tb01 or p2c1, mirroring the +4 on tab 0.
                            If p2c(m).GetType Is P_tb01.GetType _
                                Or p2c(m).GetType Is p2c1.GetType Then
                                ntx = 4
                            Else
                                ntx = 0
                            End If
                            Dim txa As Object
                            If nval(p2c(m).Text) <> 0 Then
                                txa = Mid(p2c(m).Text, 1, 8)
                            Else
                                txa = p2c(m).Text
                            End If
                            If p2c(m).GetType Is Button2.GetType Then
                                txa = "" 'caso de control sin texto
                            End If
                            ' The Si or No suffix is added after the possible 8-character cut, so
                            ' a numeric caption is shortened before the suffix.
                            If p2c(m).GetType Is CheckBox2.GetType Then
                                If CType(p2c(m), CheckBox).Checked = True Then
                                    txa = txa + " Si"
                                Else
                                    txa = txa + " No"
                                End If
                            End If
                            e.Graphics.DrawString( _
                                    txa, _
                                    New Font( _
                                        p2c(m).Font.Name, _
                                        p2pc(4, m) * ke, _
                                        p2c(m).Font.Style), _
                                    Brushes.Black, _
                                    (o + p2pc(0, m) + _
                                    p2pc(0, r)) * ke, _
                                    (q + p2pc(1, m) + _
                                    p2pc(1, r) + ntx) * ke, _
                                    New StringFormat)
                        End If
                    Next m
                End If
            Next r
        End If
    End Sub
    '
    Private Sub Dom_TextChange(ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles TextBox53.TextChanged, _
                    TextBox54.TextChanged, _
                    TextBox55.TextChanged, _
                    TextBox56.TextChanged, _
                    ComboBox31.TextChanged, _
                    ComboBox32.TextChanged, _
                    ComboBox33.TextChanged, _
                    TrackBar1.ValueChanged
        ' Refresh repaints Dom_dib immediately, so any change to these text, combo or track-bar
        ' inputs shows up in its drawing at once.
        Dom_dib.Refresh()
    End Sub
End Class
