' Prepares the main window once at load: it sets the caption from a label's text, shows the
' CPabout dialog modally, and wires Paint handlers for three drawing panels. It then fills each
' control array (ft, fsol, fb, px, pl, pc, pg, pb, ph, pr, pp) and its tot* counter, and records
' every control's location, size and, except for pp, font size in a parallel array. The controls
' nested under Punz98 and Cuantías are listed breadth-first with the same data. After that
' baseline is taken it calls a_inicia, disposes Dominios, and loads two entries into the first two
' tabs of f_t00.
Imports Microsoft.Win32
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color

Partial Public Class CPmain

    ''' <summary>
    ''' The steps run in a fixed order: every array and stored geometry row is filled before
    ''' a_inicia runs and before the tab selection changes at the end.
    ''' </summary>
    Private Sub Cpmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gr As Graphics
        ' The caption is whatever tex holds after dc(tex) returns, not the raw label text.
        tex = Label181.Text : dc(tex) : Me.Text = tex
        ' ShowDialog blocks until CPabout closes. Because this is a single-line If continued with
        ' "_", all three colon-separated statements after Then run only when the two labels match.
        ' If they differ, f_noreg keeps its earlier value.
        CPabout.ShowDialog() : If CPabout.Label22.Text = CPabout.Label13.Text Then _
          tex = Label74.Text : dc(tex) : f_noreg = tex

        ' The Paint handlers are attached in code here, so these panels only paint through them
        ' after Load has reached this point.
        gr = pp00.CreateGraphics : gr.Dispose() : AddHandler pp00.Paint, AddressOf pp00_Paint
        gr = P2_Dib.CreateGraphics : gr.Dispose() : AddHandler P2_Dib.Paint, AddressOf P2_Dib_Paint
        gr = Dom_dib.CreateGraphics : gr.Dispose() : AddHandler Dom_dib.Paint, AddressOf Dom_Dib_Paint

        ' These are Object variables, so the arithmetic and indexing below use late binding. In
        ' the traversals, k is also read after its For loop ends.
        Dim i, j, k, x, y As Object

        ' formw and formh keep the form's size at the moment the control geometry below is
        ' captured.
        formw = Me.Width : formh = Me.Height : fesc = 1

        ' Each tot* counter must equal the number of filled slots, because every loop below runs
        ' from 0 to tot-1.
        fsol(0) = soltapa : totfsol = 1
        ft(0) = f_t00 : totft = 1
        fb(0) = fb00 : fb(1) = fb01 : fb(2) = fb02 : totfb = 3
        px(0) = px00 : px(1) = px01 : px(2) = px02 : px(3) = px03
        px(4) = px04 : px(5) = px05 : px(6) = px06 : px(7) = px07
        px(8) = px08 : px(9) = px09 : px(10) = px10 : px(11) = px11
        px(12) = px12 : px(13) = px13 : px(14) = px14 : px(15) = px15
        px(16) = px16 : px(17) = px17 : px(18) = px18 : px(19) = px19
        px(20) = px20 : px(21) = px21 : totpx = 22

        pl(0) = pl00 : pl(1) = pl01 : pl(2) = pl02 : pl(3) = pl03
        pl(4) = pl04 : pl(5) = pl05 : pl(6) = pl06 : pl(7) = pl07
        pl(8) = pl08 : pl(9) = pl09 : pl(10) = pl10 : pl(11) = pl11
        pl(12) = pl12 : pl(13) = pl13 : pl(14) = pl14 : pl(15) = pl15
        pl(16) = pl16 : pl(17) = pl17 : pl(18) = pl18 : pl(19) = pl19
        pl(20) = pl20 : pl(21) = pl21 : pl(22) = pl22 : pl(23) = pl23
        pl(24) = pl24 : pl(25) = pl25 : pl(26) = pl26 : pl(27) = pl27
        pl(28) = pl28 : pl(29) = pl29 : pl(30) = pl30 : pl(31) = pl31
        pl(32) = pl32 : pl(33) = pl33 : pl(34) = pl34 : pl(35) = pl35
        pl(36) = pl36 : pl(37) = pl37 : pl(38) = pl38 : pl(39) = pl39
        pl(40) = pl40 : pl(41) = pl41 : pl(42) = pl42 : pl(43) = pl43
        pl(44) = pl44 : pl(45) = pl45 : pl(46) = pl46 : pl(47) = pl47
        pl(48) = pl48 : pl(49) = pl49 : pl(50) = pl50 : pl(51) = pl51
        pl(52) = pl52 : pl(53) = pl53 : pl(54) = pl54 : pl(55) = pl55
        pl(56) = pl56 : pl(57) = pl57 : pl(58) = pl58 : pl(59) = pl59
        pl(60) = pl60 : pl(61) = pl61 : pl(62) = pl62 : pl(63) = pl63
        pl(64) = pl64 : pl(65) = pl65 : pl(66) = pl66 : pl(67) = pl67
        pl(68) = pl68 : pl(69) = pl69 : pl(70) = pl70 : pl(71) = pl71
        pl(72) = pl72 : pl(73) = pl73 : pl(74) = pl74 : pl(75) = pl75
        pl(76) = pl76 : pl(77) = pl77 : pl(78) = pl78 : pl(79) = pl79
        pl(80) = pl80 : pl(81) = pl81 : pl(82) = pl82 : pl(83) = pl83
        pl(84) = pl84 : pl(85) = pl85 : pl(86) = pl86 : pl(87) = pl87
        pl(88) = pl88 : pl(89) = pl89 : pl(90) = pl90 : pl(91) = pl91
        pl(92) = pl92 : pl(93) = pl93 : pl(94) = pl94 : pl(95) = pl95
        pl(96) = pl96 : pl(97) = pl97 : pl(98) = pl98 : pl(99) = pl99
        pl(100) = pl100 : pl(101) = pl101 : pl(102) = pl102 : pl(103) = pl103
        pl(104) = pl104 : pl(105) = pl105 : pl(106) = pl106 : pl(107) = pl107
        pl(108) = pl108 : pl(109) = pl109 : pl(110) = pl110 : pl(111) = pl111
        pl(112) = pl112 : pl(113) = pl113 : pl(114) = pl114 : pl(115) = pl115
        pl(116) = pl116 : pl(117) = pl117 : pl(118) = pl118 : pl(119) = pl119
        pl(120) = pl120 : pl(121) = pl121 : pl(122) = pl122 : pl(123) = pl123
        pl(124) = pl124 : pl(125) = pl125 : pl(126) = pl126 : pl(127) = pl127
        pl(128) = pl128 : pl(129) = pl129 : pl(130) = pl130 : pl(131) = pl131
        pl(132) = pl132 : pl(133) = pl133 : pl(134) = pl134 : pl(135) = pl135
        pl(136) = pl136 : pl(137) = pl137 : pl(138) = pl138 : pl(139) = pl139
        pl(140) = pl140 : pl(141) = pl141 : pl(142) = pl142 : pl(143) = pl143
        pl(144) = pl144 : pl(145) = pl145 : pl(146) = pl146 : totpl = 147

        pc(0) = pc00 : pc(1) = pc01 : pc(2) = pc02 : pc(3) = pc03 : pc(4) = pc04
        pc(5) = pc05 : pc(6) = pc06 : pc(7) = pc07 : totpc = 8
        pg(0) = pg00 : pg(1) = pg01 : pg(2) = pg02 : pg(3) = pg03 : pg(4) = pg04
        pg(5) = pg05 : pg(6) = pg06 : totpg = 7
        pb(0) = pb00 : pb(1) = pb01 : totpb = 2
        ph(0) = ph00 : ph(1) = ph01 : ph(2) = ph02 : totph = 3

        pr(0) = pr00 : pr(1) = pr01 : pr(2) = pr02 : pr(3) = pr03
        pr(4) = pr04 : pr(5) = pr05 : pr(6) = pr06 : pr(7) = pr07
        pr(8) = pr08 : pr(9) = pr09 : pr(10) = pr10 : pr(11) = pr11
        pr(12) = pr12 : pr(13) = pr13 : pr(14) = pr14 : pr(15) = pr15
        pr(16) = pr16 : pr(17) = pr17 : pr(18) = pr18 : pr(19) = pr19
        pr(20) = pr20 : pr(21) = pr21 : pr(22) = pr22 : pr(23) = pr23
        pr(24) = pr24 : pr(25) = pr25 : pr(26) = pr26 : pr(27) = pr27
        pr(28) = pr28 : pr(29) = pr29 : pr(30) = pr30 : pr(31) = pr31
        pr(32) = pr32 : pr(33) = pr35 : pr(34) = pr35 : pr(35) = pr35
        pr(36) = pr36 : pr(37) = pr37 : pr(38) = pr38 : pr(39) = pr39
        pr(40) = pr40 : pr(41) = pr41 : pr(42) = pr42 : pr(43) = pr43
        pr(44) = pr44 : pr(45) = pr45 : pr(46) = pr46 : pr(47) = pr47
        pr(48) = pr48 : pr(49) = pr49 : pr(50) = pr50 : pr(51) = pr51
        pr(52) = pr52 : pr(53) = pr53 : totpr = 54

        pp(0) = pp00 : totpp = 1

        ' Tag is set to the control's array index so the control can be matched to its row.
        ' Columns 0 to 4 hold X, Y, Width, Height and font size.
        For i = 0 To totft - 1
            ft(i).Tag = i
            pft(i, 0) = ft(i).Location.X : pft(i, 1) = ft(i).Location.Y
            pft(i, 2) = ft(i).Width : pft(i, 3) = ft(i).Height : pft(i, 4) = ft(i).Font.Size
        Next
        For i = 0 To totfsol - 1
            fsol(i).Tag = i
            pfsol(i, 0) = fsol(i).Location.X : pfsol(i, 1) = fsol(i).Location.Y
            pfsol(i, 2) = fsol(i).Width : pfsol(i, 3) = fsol(i).Height : pfsol(i, 4) = fsol(i).Font.Size
        Next
        For i = 0 To totfb - 1
            fb(i).Tag = i
            pfb(i, 0) = fb(i).Location.X : pfb(i, 1) = fb(i).Location.Y
            pfb(i, 2) = fb(i).Width : pfb(i, 3) = fb(i).Height : pfb(i, 4) = fb(i).Font.Size
        Next
        For i = 0 To totpl - 1
            pl(i).Tag = i
            ppl(i, 0) = pl(i).Location.X : ppl(i, 1) = pl(i).Location.Y
            ppl(i, 2) = pl(i).Width : ppl(i, 3) = pl(i).Height : ppl(i, 4) = pl(i).Font.Size
        Next
        For i = 0 To totpr - 1
            pr(i).Tag = i
            ppr(i, 0) = pr(i).Location.X : ppr(i, 1) = pr(i).Location.Y
            ppr(i, 2) = pr(i).Width : ppr(i, 3) = pr(i).Height : ppr(i, 4) = pr(i).Font.Size
        Next
        ' The pp rows have only four columns; no font size is stored for them.
        For i = 0 To totpp - 1
            pp(i).Tag = i
            ppp(i, 0) = pp(i).Location.X : ppp(i, 1) = pp(i).Location.Y
            ppp(i, 2) = pp(i).Width : ppp(i, 3) = pp(i).Height
        Next
        For i = 0 To totpg - 1
            pg(i).Tag = i
            ppg(i, 0) = pg(i).Location.X : ppg(i, 1) = pg(i).Location.Y
            ppg(i, 2) = pg(i).Width : ppg(i, 3) = pg(i).Height : ppg(i, 4) = pg(i).Font.Size
        Next
        For i = 0 To totpb - 1
            pb(i).Tag = i
            ppb(i, 0) = pb(i).Location.X : ppb(i, 1) = pb(i).Location.Y
            ppb(i, 2) = pb(i).Width : ppb(i, 3) = pb(i).Height : ppb(i, 4) = pb(i).Font.Size
        Next

        For i = 0 To totpc - 1
            pc(i).Tag = i
            ppc(i, 0) = pc(i).Location.X : ppc(i, 1) = pc(i).Location.Y
            ppc(i, 2) = pc(i).Width : ppc(i, 3) = pc(i).Height : ppc(i, 4) = pc(i).Font.Size
        Next

        For i = 0 To totpx - 1
            px(i).Tag = i
            ppx(i, 0) = px(i).Location.X : ppx(i, 1) = px(i).Location.Y
            ppx(i, 2) = px(i).Width : ppx(i, 3) = px(i).Height : ppx(i, 4) = px(i).Font.Size
        Next
        For i = 0 To totph - 1
            ph(i).Tag = i
            pph(i, 0) = ph(i).Location.X : pph(i, 1) = ph(i).Location.Y
            pph(i, 2) = ph(i).Width : pph(i, 3) = ph(i).Height : pph(i, 4) = ph(i).Font.Size
        Next
        ' This is a breadth-first walk that uses p2c as its own queue. i is the next control to
        ' read and j is the next free slot. The loop stops when i catches up with j, and by then
        ' every nested control has been read.
        i = 0 : j = 1
        p2c(0) = Punz98
        Do While i < j
            ' Each pass grows the array by the current control's child count, keeping the entries
            ' already stored.
            ReDim Preserve p2c(j + p2c(i).Controls.Count)
            ReDim Preserve p2pc(5, j + p2c(i).Controls.Count)
            For k = 1 To p2c(i).Controls.Count
                ' After the For loop, k equals Count+1, so j advances by exactly Count. For
                ' example, Punz98 with 3 children gives slots 1 to 3 and j goes from 1 to 4. A
                ' control with no children leaves k at 1 and j unchanged.
                p2c(j + k - 1) = p2c(i).Controls.Item(k - 1)
            Next
            j = j + k - 1
            ' The geometry is stored column-wise by control index (p2pc(field, i)), the reverse of
            ' the layout used in the arrays above.
            p2pc(0, i) = p2c(i).Location.X : p2pc(1, i) = p2c(i).Location.Y
            p2pc(2, i) = p2c(i).Width : p2pc(3, i) = p2c(i).Height
            p2pc(4, i) = p2c(i).Font.Size
            ' totp2c ends as the number of controls visited, including Punz98 itself.
            i = i + 1 : totp2c = i
        Loop
        ' Same traversal for Cuantías, filling cc, cpc and totcc.
        i = 0 : j = 1
        cc(0) = Cuantías
        Do While i < j
            ReDim Preserve cc(j + cc(i).Controls.Count)
            ReDim Preserve cpc(5, j + cc(i).Controls.Count)
            For k = 1 To cc(i).Controls.Count
                cc(j + k - 1) = cc(i).Controls.Item(k - 1)
            Next
            j = j + k - 1
            cpc(0, i) = cc(i).Location.X : cpc(1, i) = cc(i).Location.Y
            cpc(2, i) = cc(i).Width : cpc(3, i) = cc(i).Height
            cpc(4, i) = cc(i).Font.Size
            i = i + 1 : totcc = i
        Loop

        ' a_inicia runs only after every baseline array is complete.
        a_inicia()

        ' f_iniciado is set before the SelectedIndex assignments below, which can raise the tab
        ' control's selection-change event. Dominios cannot be used after this point.
        f_iniciado = 1 : Dominios.Dispose()
        ' Selecting index 1 first makes the loop's first assignment of 0 an actual change of
        ' selection.
        f_t00.SelectedIndex = 1
        For i = 0 To 1
            f_t00.SelectedIndex = i
            ' Each pass selects a tab and passes 127 + i, so tab 0 uses 127 and tab 1 uses 128.
            a_reglee(i + 127, 0, "", "")
            ' The a_reg values are used only when a_reg(0) is positive; otherwise that tab's
            ' a_proyelem fields are left as they are.
            If a_reg(0) > 0 Then : a_reg_a_sol()
                x = a_reg(2) : y = a_reg(3)
                a_proyelem(0).Text = x : a_proyelem(1).Text = y
            End If
        Next
        ' Loading finishes with the first tab selected.
        f_t00.SelectedIndex = 0
    End Sub

End Class
