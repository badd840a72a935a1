' Rescales the form's controls whenever the form is resized, using base geometry stored for each
' control. Each control array is paired with a table that holds five values per control: x, y,
' width, height and font size at the base form size formw by formh. Horizontal and vertical ratios
' scale position and size separately, while fonts use the smaller ratio. Controls in fsol, ft and
' fb are always rescaled, and the other groups are rescaled only when f_t00 shows tab 0, 1 or 2.
Partial Public Class CPmain
    Inherits Form
    '---------------------------------
    '   R E Q U E R I M I E N T O S
    '---------------------------------
#Region " R E Q U E R I M I E N T O S "
    '----------------------------
    '   Cambio de tamaño Form
    '----------------------------

    Private Sub Cpmain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) _
                          Handles Me.Resize
        Dim rx, ry, i
        ' Leaves the layout untouched until a base width is stored, so rx is never computed from a
        ' zero divisor.
        If formw = 0 Then Exit Sub
        rx = Me.Width / formw
        ry = Me.Height / formh
        ' Example: a base of 800x600 resized to 1200x600 gives rx 1.5 and ry 1.0, so fesc is 1.0
        ' and a 10-point font stays at 10 points.
        If rx < ry Then fesc = rx Else fesc = ry ' Fija fesc mínima
        For i = 0 To totfsol - 1
            ' Each stored value is multiplied by its ratio and converted to whole pixels, so under
            ' rx 1.5 a control stored at x 100 and width 200 becomes x 150 and width 300.
            fsol(i).Location = New Point(pfsol(i, 0) * rx, pfsol(i, 1) * ry)
            fsol(i).Width = pfsol(i, 2) * rx
            fsol(i).Height = pfsol(i, 3) * ry
            ' A new Font is built because a font's size cannot be changed in place, and only the
            ' size follows fesc while the name and style are kept.
            fsol(i).Font = New Font(fsol(i).Font.Name, (pfsol(i, 4) * fesc), _
                fsol(i).Font.Style)
        Next
        For i = 0 To totft - 1
            ft(i).Location = New Point(pft(i, 0) * rx, pft(i, 1) * ry)
            ft(i).Width = pft(i, 2) * rx
            ft(i).Height = pft(i, 3) * ry
            ft(i).Font = New Font(ft(i).Font.Name, (pft(i, 4) * fesc), _
                ft(i).Font.Style)
        Next
        For i = 0 To totfb - 1
            fb(i).Location = New Point(pfb(i, 0) * rx, pfb(i, 1) * ry)
            fb(i).Width = pfb(i, 2) * rx
            fb(i).Height = pfb(i, 3) * ry
            fb(i).Font = New Font(fb(i).Font.Name, (pfb(i, 4) * fesc), _
                fb(i).Font.Style)
        Next

        ' Only the controls of the selected tab are laid out, so the groups on other tabs are not
        ' rescaled in this pass.
        If f_t00.SelectedIndex = 0 Then


            For i = 0 To totpl - 1
                pl(i).Location = New Point(ppl(i, 0) * rx, ppl(i, 1) * ry)
                pl(i).Width = ppl(i, 2) * rx
                pl(i).Height = ppl(i, 3) * ry
                pl(i).Font = New Font(pl(i).Font.Name, (ppl(i, 4) * fesc), _
                    pl(i).Font.Style)
            Next
            For i = 0 To totpr - 1
                pr(i).Location = New Point(ppr(i, 0) * rx, ppr(i, 1) * ry)
                pr(i).Width = ppr(i, 2) * rx
                pr(i).Height = ppr(i, 3) * ry
                pr(i).Font = New Font(pr(i).Font.Name, (ppr(i, 4) * fesc), _
                    pr(i).Font.Style)
            Next
            For i = 0 To totpg - 1
                pg(i).Location = New Point(ppg(i, 0) * rx, ppg(i, 1) * ry)
                pg(i).Width = ppg(i, 2) * rx
                pg(i).Height = ppg(i, 3) * ry
                pg(i).Font = New Font(pg(i).Font.Name, (ppg(i, 4) * fesc), _
                    pg(i).Font.Style)
            Next
            ' The pp controls get a new position and size only, and their fonts are left as they
            ' are.
            For i = 0 To totpp - 1
                pp(i).Location = New Point(ppp(i, 0) * rx, ppp(i, 1) * ry)
                pp(i).Width = ppp(i, 2) * rx
                pp(i).Height = ppp(i, 3) * ry
            Next
            For i = 0 To totpb - 1
                pb(i).Location = New Point(ppb(i, 0) * rx, ppb(i, 1) * ry)
                pb(i).Width = ppb(i, 2) * rx
                pb(i).Height = ppb(i, 3) * ry
                pb(i).Font = New Font(pb(i).Font.Name, (ppb(i, 4) * fesc), _
                    pb(i).Font.Style)
            Next
            For i = 0 To totpx - 1
                px(i).Location = New Point(ppx(i, 0) * rx, ppx(i, 1) * ry)
                px(i).Width = ppx(i, 2) * rx
                px(i).Height = ppx(i, 3) * ry
                px(i).Font = New Font(px(i).Font.Name, (ppx(i, 4) * fesc), _
                    px(i).Font.Style)
            Next
            For i = 0 To totpc - 1
                pc(i).Location = New Point(ppc(i, 0) * rx, ppc(i, 1) * ry)
                pc(i).Width = ppc(i, 2) * rx
                pc(i).Height = ppc(i, 3) * ry
                pc(i).Font = New Font(pc(i).Font.Name, (ppc(i, 4) * fesc), _
                    pc(i).Font.Style)
                ' Each pc control is selected as it is rescaled, and focus is moved to f_t00 at
                ' the end of the method.
                pc(i).Select()
            Next
            For i = 0 To totph - 1
                ph(i).Location = New Point(pph(i, 0) * rx, pph(i, 1) * ry)
                ph(i).Width = pph(i, 2) * rx
                ph(i).Height = pph(i, 3) * ry
                ph(i).Font = New Font(ph(i).Font.Name, (pph(i, 4) * fesc), _
                    ph(i).Font.Style)
            Next

        ElseIf f_t00.SelectedIndex = 1 Then
            For i = 0 To totp2c - 1
                ' Unlike the tab 0 tables, p2pc is indexed by the value first and the control
                ' second, so p2pc(0, i) is the x of control i.
                p2c(i).Location = New Point(p2pc(0, i) * rx, p2pc(1, i) * ry)
                p2c(i).Width = p2pc(2, i) * rx
                p2c(i).Height = p2pc(3, i) * ry
                p2c(i).Font = New Font(p2c(i).Font.Name, (p2pc(4, i) * fesc), _
                    p2c(i).Font.Style)
                p2c(i).Select()
            Next
        ElseIf f_t00.SelectedIndex = 2 Then
            For i = 0 To totcc - 1
                ' cpc uses the same value-first layout as p2pc.
                cc(i).Location = New Point(cpc(0, i) * rx, cpc(1, i) * ry)
                cc(i).Width = cpc(2, i) * rx
                cc(i).Height = cpc(3, i) * ry
                cc(i).Font = New Font(cc(i).Font.Name, (cpc(4, i) * fesc), _
                    cc(i).Font.Style)
                cc(i).Select()
            Next
        End If
        ' Runs after every branch, including when no tab index matches, so focus ends on f_t00
        ' rather than on the last control selected.
        f_t00.Select()
    End Sub

#End Region
End Class
