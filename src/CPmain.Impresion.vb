' Prints whichever punching-shear tab is selected by rebuilding it on the page. Imp_area_print
' handles a PrintPage event: it copies the tab's drawing box into a bitmap, draws that image, and
' then writes each control's text at its stored layout position. Positions and font sizes come
' from per-control tables (ppp, ppl, ppc, ppg, ppr, ppx and pph for the first tab, p2pc for the
' second). Every value is scaled by CPimprimir.ieimp and shifted by its top and left margins.
' Controls inside a group box are placed at their own stored offset plus the group's position.
Imports system.Drawing.Printing

Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Punz98 is used only to choose which controls sit directly on the second tab. GroupBox1 and
    ''' Button2 serve only as type samples for GetType comparisons.
    ''' </summary>
    Friend WithEvents Punz98 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents P2_Dib As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' These are used as counts: the pl, pg and pr loops run from 0 to the count minus 1, so a zero
    ''' count prints nothing.
    ''' </summary>
    Dim totpl
    Dim totpg
    Dim totpr


    Public Sub Imp_area_print(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim ii, i, j
        Dim ie = CPimprimir.ieimp
        ' The margins are divided by the scale so that (margin / ie + x) * ie equals margin + x *
        ' ie. For example, with ie 0.8 and a left margin of 40, i0 is 50, and a control at x 100
        ' prints at (50 + 100) * 0.8 = 120.
        Dim j0 = CPimprimir.im_sup / CPimprimir.ieimp
        Dim i0 = CPimprimir.im_iz / CPimprimir.ieimp
        Dim impab, impal, impx, impy As Integer
        Dim txtlabel As String
        Dim tx
        Dim frm_a = New Drawing.StringFormat()

        '   Punzonamiento EHE-08

        If f_t00.SelectedIndex = 0 Then

            '''' imprimir área p00 principal
            Dim bm = New Bitmap(pp00.Width, pp00.Height)
            pp00.DrawToBitmap(bm, New Rectangle(0, 0, pp00.Width, pp00.Height))
            ' The picture box's stored x and y come from ppp(0, 0) and ppp(0, 1). Int truncates
            ' the scaled page position to whole units.
            impab = Int(((i0 + ppp(0, 0)) * ie))
            impal = Int(((j0 + ppp(0, 1)) * ie))
            impx = pp00.Width * ie
            impy = pp00.Height * ie
            e.Graphics.DrawImage(bm, impab, impal, impx, impy) '''e.g.imprimir/dibujar imagen }
            bm.Dispose()

            '''''' imprimir labels p00
            For ii = 0 To 2
                ' Column 4 of each layout row is the font size, so text is scaled by the same
                ' factor as positions. Only the first three labels print at top level.
                e.Graphics.DrawString(pl(ii).Text, New Font(pl(ii).Font.Name, ppl(ii, 4) * ie, pl(ii).Font.Style), Brushes.Black, (i0 + ppl(ii, 0)) * ie, (j0 + ppl(ii, 1)) * ie, New Drawing.StringFormat())
            Next
            '''''' imprimir combos p00
            For ii = 0 To 1
                ' The first two combos print at 1.2 times their stored font size, the same factor
                ' the second tab gives p2c1 and p2c2.
                e.Graphics.DrawString(pc(ii).Text, New Font(pc(ii).Font.Name, ppc(ii, 4) * ie * 1.2, pc(ii).Font.Style), Brushes.Black, (i0 + ppc(ii, 0)) * ie, (j0 + ppc(ii, 1)) * ie, New Drawing.StringFormat())
            Next

            For ii = 0 To totpg - 1
                '''''''''' imprimir grupos los cuales contienen los elementos
                e.Graphics.DrawString(pg(ii).Text, New Font(pg(ii).Font.Name, ppg(ii, 4) * ie, pg(ii).Font.Style), Brushes.Black, (i0 + ppg(ii, 0)) * ie, (j0 + ppg(ii, 1)) * ie, frm_a)
                ' Each label is tested against each group. A label that sits in no group prints
                ' only if it is one of the first three handled above.
                For i = 0 To totpl - 1
                    '''''''''''' imprimir elemento  dentro del grupo
                    '''''''''''' label
                    If pg(ii).Contains(pl(i)) Then
                        e.Graphics.DrawString(pl(i).Text, New Font(pl(i).Font.Name, ppl(i, 4) * ie, pl(i).Font.Style), Brushes.Black, (i0 + ppl(i, 0) + ppg(ii, 0)) * ie, (j0 + ppl(i, 1) + ppg(ii, 1)) * ie, New Drawing.StringFormat())
                    End If
                Next
                For i = 0 To totpr - 1
                    '''''''''''' label resultado
                    If pg(ii).Contains(pr(i)) Then
                        ' Text for which nval returns nonzero keeps only its first 8 characters.
                        ' Any other text prints whole.
                        If nval(pr(i).Text) <> 0 Then
                            txtlabel = Mid(pr(i).Text, 1, 8)
                        Else
                            txtlabel = pr(i).Text
                        End If
                        e.Graphics.DrawString(txtlabel, New Font(pr(i).Font.Name, ppr(i, 4) * ie, pr(i).Font.Style), Brushes.Black, (i0 + ppr(i, 0) + ppg(ii, 0)) * ie, (j0 + ppr(i, 1) + ppg(ii, 1)) * ie, New Drawing.StringFormat())
                    End If
                Next
                For i = 0 To totpc - 1
                    '''''''''''' combos
                    If pg(ii).Contains(pc(i)) Then
                        ' Combo, text box and check box text is drawn 4 layout units lower than
                        ' labels; this offset is scaled by ie like every other coordinate.
                        e.Graphics.DrawString(pc(i).Text, New Font(pc(i).Font.Name, ppc(i, 4) * ie, pc(i).Font.Style), Brushes.Black, (i0 + ppc(i, 0) + ppg(ii, 0)) * ie, (j0 + ppc(i, 1) + ppg(ii, 1) + 4) * ie, New Drawing.StringFormat())

                    End If
                Next
                For i = 0 To totpx - 1
                    '''''''''''' text boxes
                    If pg(ii).Contains(px(i)) Then
                        e.Graphics.DrawString(px(i).Text, New Font(px(i).Font.Name, ppx(i, 4) * ie, px(i).Font.Style), Brushes.Black, (i0 + ppx(i, 0) + ppg(ii, 0)) * ie, (j0 + ppx(i, 1) + ppg(ii, 1) + 4) * ie, New Drawing.StringFormat())

                    End If
                Next
                For i = 0 To totph - 1
                    '''''''''''' checkboxs
                    If pg(ii).Contains(ph(i)) Then
                        Dim txt_ph
                        txt_ph = ph(i).Text
                        ' The box itself is not drawn, so its state is written as Si or No after
                        ' the caption.
                        If ph(i).Checked Then
                            txt_ph = txt_ph + " Si"
                        Else
                            txt_ph = txt_ph + " No"
                        End If
                        e.Graphics.DrawString(txt_ph, New Font(ph(i).Font.Name, pph(i, 4) * ie, ph(i).Font.Style), Brushes.Black, (i0 + pph(i, 0) + ppg(ii, 0)) * ie, (j0 + pph(i, 1) + ppg(ii, 1) + 4) * ie, New Drawing.StringFormat())

                    End If
                Next
            Next
            '   Punzonamiento EHE-98
        ElseIf f_t00.SelectedIndex = 1 Then
            '''' imprimir área PictureBox principal
            Dim bm = New Bitmap(P2_Dib.Width, P2_Dib.Height)
            P2_Dib.DrawToBitmap(bm, New Rectangle(0, 0, P2_Dib.Width, P2_Dib.Height))
            ' Takes the stored position of the first PictureBox-typed control in p2c. Setting i to
            ' totp2c makes Next step past the bound and end the loop. If no such control exists,
            ' impab and impal stay 0 and the image lands at the page origin.
            For i = 0 To totp2c - 1
                If p2c(i).GetType Is Me.P2_Dib.GetType Then
                    impab = Int(((i0 + p2pc(0, i)) * ie))
                    impal = Int(((j0 + p2pc(1, i)) * ie))
                    i = totp2c
                End If
            Next
            impx = P2_Dib.Width * ie
            impy = P2_Dib.Height * ie
            e.Graphics.DrawImage(bm, impab, impal, impx, impy) '''e.g.imprimir/dibujar imagen }
            bm.Dispose()
            For i = 0 To totp2c - 1
                ' Only controls whose parent is Punz98 print here; children of its groups are
                ' written by the group branch below.
                If p2c(i).Parent.Name = Me.Punz98.Name Then
                    Dim p2ie
                    If p2c(i).Name = Me.p2c1.Name Or p2c(i).Name = Me.p2c2.Name Then    ' comboboxs principales
                        p2ie = 1.2
                    Else
                        p2ie = 1
                    End If
                    tx = p2c(i).Text
                    ' These three controls keep their position but print empty text.
                    If p2c(i).Name = Me.ComboBox2.Name Or p2c(i).Name = Me.TextBox11.Name Or p2c(i).Name = Me.TextBox12.Name Then
                        tx = ""
                    End If
                    ' p2pc is indexed field first, then control, the reverse of the EHE-08 tab's
                    ' tables.
                    e.Graphics.DrawString(tx, New Font(p2c(i).Font.Name, p2pc(4, i) * ie * p2ie, p2c(i).Font.Style), Brushes.Black, (i0 + p2pc(0, i)) * ie, (j0 + p2pc(1, i)) * ie, frm_a)
                End If
                ' Group detection compares runtime types, so any GroupBox in p2c has its contained
                ' controls printed, whatever its parent.
                If p2c(i).GetType Is Me.GroupBox1.GetType Then
                    For j = 0 To totp2c - 1
                        '''''''''''' Imprimir elementos para el grupo
                        '''''''''''' label/ text box/ Button
                        If p2c(i).Contains(p2c(j)) Then
                            Dim ntx
                            ' Text boxes and combos get the same 4-unit drop as in the EHE-08
                            ' tab.
                            If p2c(j).GetType Is Me.P_tb01.GetType Or p2c(j).GetType Is Me.p2c1.GetType Then    ''' Text Box  y Combo Box
                                ntx = 4
                            Else
                                ntx = 0
                            End If
                            ' Numbers are cut to 8 characters as for the EHE-08 results. Buttons
                            ' and check boxes then replace or extend this text below.
                            If nval(p2c(j).Text) <> 0 Then
                                tx = Mid(p2c(j).Text, 1, 8)
                            Else
                                tx = p2c(j).Text
                            End If
                            '''''''''''' label resultado/ Button resultado
                            If p2c(j).GetType Is Me.Button2.GetType Then
                                tx = ""
                            End If
                            If p2c(j).GetType Is Me.CheckBox2.GetType Then
                                If CType(p2c(j), CheckBox).Checked = True Then
                                    tx = tx + " Si"
                                Else
                                    tx = tx + " No"
                                End If
                            End If
                            ' A child's page position is its own p2pc entry plus its group's
                            ' entry, plus the ntx drop for text boxes and combos, all multiplied
                            ' by ie.
                            e.Graphics.DrawString(tx, New Font(p2c(j).Font.Name, p2pc(4, j) * ie, p2c(j).Font.Style), Brushes.Black, (i0 + p2pc(0, j) + p2pc(0, i)) * ie, (j0 + p2pc(1, j) + p2pc(1, i) + ntx) * ie, New Drawing.StringFormat())


                        End If
                    Next

                End If
            Next

        End If

    End Sub

End Class
