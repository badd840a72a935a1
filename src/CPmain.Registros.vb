' Loads, deletes and renames records that are kept in a byte buffer mirrored to a file, and
' connects the form's buttons and combo boxes to them. Records are keyed by tab index, project and
' element. a_reglee fills the shared array a_reg, and a_reg_a_sol copies it into the tab's
' controls. Saving and deleting move the older record into the a_papelera project under a
' timestamped name, except when deleting inside that project.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values start at a_reg(4) and ii moves one field per control filled, so the field order must
    ''' match the control order. Tab codes 0/127 fill the first tab and 1/128 the second; if
    ''' a_reg(0) is 1 or less, nothing changes.
    ''' </summary>
    Private Sub a_reg_a_sol()
        Dim i, ii

        ii = 4
        If a_reg(0) > 1 And (a_reg(1) = 0 Or a_reg(1) = 127) Then
            For i = 2 To totpc - 1
                pc(i).Text = a_reg(ii)
                ii = ii + 1
            Next i
            For i = 0 To totpx - 1
                px(i).Text = a_reg(ii)
                ii = ii + 1
            Next i
            For i = 0 To totph - 1
                ' Only a stored 1 checks the box.
                ph(i).Checked = a_reg(ii) = 1
                ii = ii + 1
            Next i

        ElseIf a_reg(0) > 1 And (a_reg(1) = 1 Or a_reg(1) = 128) Then
            For i = 0 To totp2c - 1
                ' Only controls of the combo or text box types take text, and p2c1 and p2c2 are
                ' skipped, so they use up no field.
                If (p2c(i).GetType Is p_cb1.GetType Or p2c(i).GetType Is P_tb01.GetType) And (p2c(i).Name <> p2c1.Name) And (p2c(i).Name <> p2c2.Name) Then
                    p2c(i).Text = a_reg(ii)
                    ii = ii + 1
                ElseIf p2c(i).GetType Is CheckBox2.GetType Then
                    CType(p2c(i), CheckBox).Checked = a_reg(ii)
                    ii = ii + 1
                End If
            Next i
        End If
    End Sub
    Private Sub a_regborra(ByVal solapa, ByVal proy, ByVal elem)
        Static a_ind = 0
        Dim ind, ii, a

        If Not My.Computer.FileSystem.FileExists(a_nombre) Then
            a_inicia()
        End If
        ' a_todo(0) gives the offset of the first record.
        a_ind = a_todo(0)
        a_reg(0) = 0
        a_reg(1) = "255"
        Do While a_ind + 2 < FileLen(a_nombre) And Val(a_reg(1)) <> solapa
            ' The two-byte big-endian length header: for example, bytes 1 and 44 give 1*256+44 =
            ' 300.
            a_reg(0) = a_todo(a_ind) * 256 + a_todo(a_ind + 1)
            ind = 1
            a_reg(ind) = ""
            For ii = 2 To nval(a_reg(0)) - 2
                a = a_todo(a_ind + ii)
                ' Byte 10 separates fields, so fields land in a_reg(1) onward and a_reg(0) ends up
                ' holding the field count.
                If a = 10 Then
                    ind = ind + 1
                    a_reg(ind) = ""
                Else
                    a_reg(ind) = a_reg(ind) + Chr(a)
                End If
            Next ii
            a_reg(0) = ind
            Dim ind_ini = a_ind
            a_ind = a_ind + ii + 1
            ' A non-matching record resets a_reg(1) to 255 so the loop keeps scanning. A match
            ' leaves a_reg(1) equal to solapa, which ends the loop after the removal.
            If Val(a_reg(1)) <> solapa Or a_reg(2) <> proy Or a_reg(3) <> elem Then
                a_reg(1) = 255
                a_reg(0) = 0
            Else
                Dim b = a_ind - ind_ini
                ' Shifts the bytes that follow left by the record's length b, then trims the
                ' buffer and rewrites the file.
                For ii = a_ind To a_tam - 1
                    a_todo(ii - b) = a_todo(ii)
                Next ii
                a_tam = a_tam - b
                ReDim Preserve a_todo(a_tam - 1)
                My.Computer.FileSystem.WriteAllBytes(a_nombre, a_todo, False)
            End If
        Loop
        For ii = 1 To Val(a_textos(0, 0))
            If a_textos(0, ii) = solapa And a_textos(1, ii) = proy And a_textos(2, ii) = elem Then
                ' Removes the entry by copying the last entry into its slot and shrinking the list
                ' by one, so the list's order is not kept.
                a_textos(0, ii) = a_textos(0, a_textos(0, 0))
                a_textos(1, ii) = a_textos(1, a_textos(0, 0))
                a_textos(2, ii) = a_textos(2, a_textos(0, 0))
                a_textos(0, 0) = a_textos(0, 0) - 1
                ReDim Preserve a_textos(2, a_textos(0, 0))
                ' Pushes ii past the bound so only the first match is removed.
                ii = a_textos(0, 0) + 2
            End If
        Next ii
        a_combos(0)
    End Sub
    Private Sub a_regrenombra(ByVal solapa, ByVal proy, ByVal elem, ByVal proy2, ByVal elem2)
        a_reglee(solapa, 2, proy, elem)
        ' The renamed copy is written before the original is deleted, because a_regborra
        ' overwrites a_reg while it scans.
        If a_reg(0) <> 0 Then
            a_reg(2) = proy2
            a_reg(3) = elem2
            a_reggraba()
            a_regborra(solapa, proy, elem)
        End If
    End Sub
    '------------ Botones
    Private Sub fb00_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fb00.Click
        ' An existing record under the same project and element is first moved to a_papelera,
        ' named "project - element [day/month/year - time]" with unpadded date parts.
        a_reglee(f_t00.SelectedIndex, 2, a_proyelem(0).Text, a_proyelem(1).Text)
        If a_reg(0) <> 0 Then
            a_regrenombra(f_t00.SelectedIndex, a_reg(2), a_reg(3), a_papelera, a_reg(2) & " - " & a_reg(3) & " [" & Today.Day.ToString & "/" & Today.Month.ToString & "/" & Today.Year.ToString & " - " & TimeString & "]")
        End If
        a_sol_a_reg(f_t00.SelectedIndex)
        a_reggraba()
        a_botones(f_t00.SelectedIndex, a_proyelem(0).Text, a_proyelem(1).Text)
    End Sub
    Private Sub fb01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fb01.Click
        a_sol_a_reg(f_t00.SelectedIndex)
        ' Inside a_papelera, deletion is permanent.
        If a_proyelem(0).Text = a_papelera Then
            a_regborra(f_t00.SelectedIndex, a_reg(2), a_reg(3))
        Else
            a_regrenombra(f_t00.SelectedIndex, a_reg(2), a_reg(3), a_papelera, a_reg(2) & " - " & a_reg(3) & " [" & Today.Day.ToString & "/" & Today.Month.ToString & "/" & Today.Year.ToString & " - " & TimeString & "]")
        End If
        a_botones(f_t00.SelectedIndex, a_proyelem(0).Text, a_proyelem(1).Text)
    End Sub
    Private Sub proyecto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pc00.SelectedIndexChanged, p2c1.SelectedIndexChanged
        a_combos(1)
    End Sub
    Private Sub elemento_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pc01.SelectedIndexChanged, p2c2.SelectedIndexChanged
        ' Selecting an element loads its record into the tab's controls.
        a_reglee(f_t00.SelectedIndex, 2, a_proyelem(0).Text, a_proyelem(1).Text)
        a_reg_a_sol()
    End Sub
    Private Sub fb02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fb02.Click
        CPimprimir.ShowDialog()
    End Sub
End Class
