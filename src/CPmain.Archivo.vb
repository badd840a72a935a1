' Keeps the form's saved projects and elements in one byte file of length-prefixed records and
' syncs them with the two tabs. a_reglee scans records by tab number, a_combos caches the (tab,
' project, element) triples in a_textos and fills the two combos named by a_proyelem, and
' a_sol_a_reg turns the visible tab's controls into fields in a_reg. a_reggraba appends a_reg to
' the file and cache, and a_botones enables Save, Overwrite, Delete and Print from that cache.
' a_proyelem must point at the active tab's combos before a_combos or a_botones run, so tab
' changes and loading reassign it first.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    Friend WithEvents f_t00 As System.Windows.Forms.TabControl
    Friend WithEvents p_cb1 As System.Windows.Forms.ComboBox
    Friend WithEvents P_tb01 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Counts of the control arrays pc, px, ph and p2c that a_sol_a_reg walks when packing a tab
    ''' into a record.
    ''' </summary>
    Dim totp2c
    '
    '
    Dim totpc
    '
    Dim totpx
    Dim totph
    Dim totfsol
    Dim totft
    Dim totfb
    Dim totpp
    Dim totpb
    Dim totcc
    Dim formw
    Dim formh
    '
    ' TOTALES

    'MEMORIA PARA CARGA Y VOLCADO DEL FICHERO
    '


    Private Sub CPmain_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.Size = New Point(899, 758)
    End Sub


    ' Antes de pasar a otra solapa hay que calcular la solapa y actualizar las zonas de salida
    Private Sub f_t00_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f_t00.SelectedIndexChanged

        ' Tab 0 uses the pc00/pc01 combos and tab 1 uses p2c1/p2c2. Any other tab keeps the
        ' previous pair.
        If f_t00.SelectedIndex = 0 Then
            a_proyelem(0) = pc00
            a_proyelem(1) = pc01
            P_calcula()

        ElseIf f_t00.SelectedIndex = 1 Then
            a_proyelem(0) = p2c1
            a_proyelem(1) = p2c2

            Punz_calcula()
        End If


        Cpmain_Resize(sender, e)

        ' Runs after the recalculation and resize, so the buttons reflect the project and element
        ' now showing in the newly selected tab's combos.
        a_botones(f_t00.SelectedIndex, a_proyelem(0).Text, a_proyelem(1).Text)

        a_combos(0)


        f_t00.Select()

    End Sub


    Private Sub CPmain_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Dim n
        For n = 0 To 1
            ' Slots 127 and 128 hold the last state of tabs 0 and 1. An earlier snapshot found
            ' here is passed to a_regborra before the current state is packed and appended.
            a_reglee(n + 127, 0)
            If a_reg(0) > 0 Then
                a_regborra(n + 127, a_reg(2), a_reg(3))
            End If
            a_sol_a_reg(n + 127)

            a_reggraba()

        Next
    End Sub
    '
    '
    Private Sub a_inicia()
        a_proy(0) = 0
        a_elem(0) = 0

        ' A missing file is created with a 6-byte header whose first byte, 5, is the offset where
        ' a_reglee starts reading records.
        If My.Computer.FileSystem.FileExists(a_nombre) = False Then
            a_tam = 5
            ReDim Preserve a_todo(0 To a_tam)
            a_todo(0) = 5
            a_todo(1) = 2
            a_todo(2) = 0
            a_todo(3) = 1
            a_todo(4) = 5
            My.Computer.FileSystem.WriteAllBytes(a_nombre, a_todo, False)
        Else
            ' An existing file is loaded whole into a_todo, and a_tam becomes its length, which is
            ' the offset where a_reggraba appends.
            a_tam = FileLen(a_nombre)
            ReDim Preserve a_todo(0 To a_tam)
            a_todo = My.Computer.FileSystem.ReadAllBytes(a_nombre)

            If f_t00.SelectedIndex = 0 Then
                a_proyelem(0) = pc00
                a_proyelem(1) = pc01
            Else
                a_proyelem(0) = p2c1
                a_proyelem(1) = p2c2
            End If
            ' Zeroing the cached count forces a_combos to rebuild a_textos from the file.
            a_textos(0, 0) = 0
            a_combos(0)
        End If

    End Sub
    ''' <summary>
    ''' A cual of 0 refills both combos, and any other value refills only the element combo for the
    ''' project already chosen.
    ''' </summary>
    Private Sub a_combos(ByVal cual)
        Dim n
        '
        '----------------------------------------  DEVUELVE TODOS LOS PROYECTOS Y ELEMENTOS GUARDADOS
        If a_textos(0, 0) = 0 Then
            ' Only records of tabs 0 and 1 are cached. Row 0 of a_textos holds the tab, row 1 the
            ' project and row 2 the element, and a_textos(0,0) holds the row count.
            For n = 0 To 1
                a_reglee(n, 0)
                While a_reg(0) <> 0
                    a_textos(0, 0) = a_textos(0, 0) + 1
                    ReDim Preserve a_textos(0 To 2, 0 To a_textos(0, 0))
                    a_textos(0, a_textos(0, 0)) = a_reg(1)
                    a_textos(1, a_textos(0, 0)) = a_reg(2)
                    a_textos(2, a_textos(0, 0)) = a_reg(3)

                    a_reglee(n, 1)
                End While
            Next
        End If

        '----------------------------------------    VUELCA LOS PROYECTOS Y ELEMENTOS A LOS COMBOS
        If cual = 0 Then
            a_proyelem(0).Items.Clear()
        End If
        a_proyelem(1).Items.Clear()

        For n = 1 To Val(a_textos(0, 0))

            If a_textos(0, n) = f_t00.SelectedIndex Then

                ' Projects are added once even when several elements share them. Elements are
                ' listed only for the project currently shown in the first combo.
                If Not a_proyelem(0).Items.Contains(a_textos(1, n)) And cual = 0 Then
                    a_proyelem(0).Items.Add(a_textos(1, n))
                End If

                If a_textos(1, n) = a_proyelem(0).Text And Not a_proyelem(1).Items.Contains(a_textos(2, n)) Then
                    a_proyelem(1).Items.Add(a_textos(2, n))
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Compares the given tab, project and element with the cache to decide which file actions make
    ''' sense.
    ''' </summary>
    Private Sub a_botones(ByVal solapa, ByVal proy, ByVal elem)
        Dim n
        Dim lee
        Dim fb01r, fb00g, fb00r, fb02i
        '
        '----------------------------------------  DETERMINA SI TIENE O NO ELEMENTOS, BORRAR, GUARDAR Y SOBREESCRIBIR
        lee = 0
        For n = 1 To Val(a_textos(0, 0))
            If a_textos(0, n) = solapa And a_textos(1, n) = proy And a_textos(2, n) = elem Then
                ' Pushing n past the count ends the For loop after the first exact match.
                n = a_textos(0, 0) + 1
                lee = 1
            End If
        Next

        fb01r = 0
        fb00g = 0
        fb00r = 0
        fb02i = 1
        '
        If elem <> "" And lee = 1 And proy <> a_papelera Then
            fb01r = 1
            fb00g = 1
            fb00r = 1
        End If
        '
        If elem <> "" And lee = 1 And proy = a_papelera Then
            fb01r = 1
        End If
        '
        If elem <> "" And lee = 0 And proy <> a_papelera Then
            fb00g = 1
        End If
        '
        If solapa = 2 Then
            fb01r = 0
            fb00g = 0
            fb00r = 0

            fb02i = 0
        End If

        If fb01r = 1 Then
            fb01.Enabled = True
            BorrarToolStripMenuItem.Enabled = True
        Else
            fb01.Enabled = False
            BorrarToolStripMenuItem.Enabled = False
        End If
        If fb00r = 1 Then
            fb00.Image = fb03.Image
            ToolTip1.SetToolTip(fb00, "Sobreescribir")
            GuardarToolStripMenuItem.Text = "Sobreescribir"
        Else
            fb00.Image = fb04.Image
            ToolTip1.SetToolTip(fb00, "Guardar")
            GuardarToolStripMenuItem.Text = "Guardar"
        End If
        If fb00g = 1 Then
            fb00.Enabled = True
            GuardarToolStripMenuItem.Enabled = True
        Else
            fb00.Enabled = False
            GuardarToolStripMenuItem.Enabled = False
        End If
        If fb02i = 1 Then
            fb02.Enabled = True
            ImprimirToolStripMenuItem.Enabled = True
        Else
            fb02.Enabled = False
            ImprimirToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Expects a_reg(0) to be one past the last filled field, as a_sol_a_reg and a_reglee leave it.
    ''' A zero means nothing was found or packed, so nothing is written.
    ''' </summary>
    Private Sub a_reggraba()
        '------------------------------------------------------------------- ACTUALIZA TODO.dat
        Dim a_reg2 As String
        Dim o, n
        '
        If a_reg(0) = 0 Then Exit Sub
        a_reg2 = ""
        ' Fields are joined with LF, and a trailing LF follows the last one.
        For o = 1 To Val(a_reg(0) - 1)
            a_reg2 = a_reg2 & a_reg(o) & vbLf
        Next
        ' The record length includes the two header bytes. For fields "0", "P" and "E", the text
        ' "0\nP\nE\n" is 6 bytes, so the length is 8.
        a_reg(0) = Len(a_reg2) + 2

        If My.Computer.FileSystem.FileExists(a_nombre) = False Then
            a_inicia()
        End If
        o = a_tam
        a_tam = a_tam + a_reg(0)
        ReDim Preserve a_todo(0 To a_tam - 1)

        ' The length is stored big-endian over two bytes. A length of 300 becomes 1 and 44, which
        ' limits a record to 65535 bytes.
        a_todo(o) = Int(a_reg(0) / (2 ^ 8))
        o = o + 1
        a_todo(o) = a_reg(0) - Int(a_reg(0) / (2 ^ 8)) * (2 ^ 8)
        o = o + 1
        For n = 1 To Len(a_reg2)
            a_todo(o) = Asc(Mid(a_reg2, n, 1))
            o = o + 1
        Next
        ' The whole buffer is rewritten each time rather than appending to the file.
        My.Computer.FileSystem.WriteAllBytes(a_nombre, a_todo, False)

        '----------------------------------------    ACTUALIZA LAS TABLAS
        a_textos(0, 0) = a_textos(0, 0) + 1
        ReDim Preserve a_textos(0 To 2, 0 To a_textos(0, 0))
        a_textos(0, a_textos(0, 0)) = a_reg(1)
        a_textos(1, a_textos(0, 0)) = a_reg(2)
        a_textos(2, a_textos(0, 0)) = a_reg(3)

        a_combos(0)
    End Sub

    '-----------------------------------

    Private Sub a_reglee(ByVal solapa, ByVal cual, Optional ByVal proy = "", Optional ByVal est = "")
        ' cual = 0 ... primer registro solapa..
        ' cual = 1 ... lee siguientes
        ' cual = 2 ... lee primer proyecto o estado
        Static i = 0
        ' The Static pointer i persists between calls. Calls with cual 1 continue from the record
        ' after the last one returned.
        Dim n, ox, c
        '
        If My.Computer.FileSystem.FileExists(a_nombre) = False Then
            a_inicia()
        End If
        '
        '  PUNTERO DESDE EL PRINCIPIO
        If cual = 0 Or cual = 2 Then
            i = a_todo(0)
        End If


        ' After the scan, a_reg(0) is 0 when no matching record was found before the end of the
        ' file, and otherwise it holds the field count.
        a_reg(0) = 0
        a_reg(1) = "255"
        '
        While i + 2 < FileLen(a_nombre) And Val(a_reg(1)) <> solapa
            ' Each record begins with its two-byte big-endian length, followed by LF-separated
            ' fields starting with the tab number.
            a_reg(0) = a_todo(i) * 256 + a_todo(i + 1)
            c = 1
            a_reg(c) = ""
            For n = 2 To nval(a_reg(0)) - 2
                ox = a_todo(i + n)

                If ox = 10 Then
                    c = c + 1
                    a_reg(c) = ""
                Else
                    a_reg(c) = a_reg(c) & Chr(ox)

                End If
            Next
            a_reg(0) = c

            ' When the For loop ends, n is one past its limit, so i moves to the next record's
            ' header.
            i = i + n + 1
            If Val(a_reg(1)) <> solapa Then a_reg(0) = 0

            ' In mode 2, a record is also skipped unless its project and element match. Setting
            ' field 1 to 255 keeps the While loop going.
            If cual = 2 And (a_reg(2) <> proy Or a_reg(3) <> est) Then
                a_reg(1) = 255
                a_reg(0) = 0
            End If

        End While
    End Sub
    ''' <summary>
    ''' Tabs 0 and 1 use the same layout as their snapshot slots 127 and 128. Fields start at index
    ''' 4 after the tab, project and element.
    ''' </summary>
    Private Sub a_sol_a_reg(ByVal solapa)
        Dim o, n
        '
        a_reg(1) = Val(solapa)
        n = 0
        '
        If solapa = 0 Or solapa = 127 Then
            n = 4
            a_reg(2) = pc00.Text
            a_reg(3) = pc01.Text
            '
            For o = 2 To totpc - 1
                a_reg(n) = pc(o).Text
                n = n + 1
            Next
            '
            For o = 0 To totpx - 1
                a_reg(n) = px(o).Text
                n = n + 1
            Next

            For o = 0 To totph - 1
                ' Checked * 1 is -1 when ticked, so negating it stores 1 or 0.
                a_reg(n) = -Val(ph(o).Checked * 1)
                n = n + 1
            Next

            a_reg(0) = n
            '
        ElseIf solapa = 1 Or solapa = 128 Then
            n = 4
            a_reg(2) = p2c1.Text
            a_reg(3) = p2c2.Text
            For o = 0 To totp2c - 1
                ' Controls are classed by comparing their type with the sample controls p_cb1,
                ' P_tb01 and CheckBox2. The project and element combos are left out because they
                ' are already in fields 2 and 3. Other control types add no field.
                If (p2c(o).GetType Is p_cb1.GetType Or p2c(o).GetType Is P_tb01.GetType) And p2c(o).Name <> p2c1.Name And p2c(o).Name <> p2c2.Name Then
                    a_reg(n) = p2c(o).Text
                    n = n + 1
                ElseIf p2c(o).GetType Is CheckBox2.GetType Then
                    a_reg(n) = -Val(CType(p2c(o), CheckBox).Checked * 1)
                    n = n + 1
                End If
            Next o
            '
            a_reg(0) = n
        End If
    End Sub

End Class
