Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' tox and toy hold the last mouse position seen over pp00. Changes are ignored while
    ''' f_iniciado is 0.
    ''' </summary>
    Dim tox
    ''' <summary>
    ''' With no As clause, tox and toy are Object, so the subtraction in pp00_MouseMove depends on
    ''' late-bound arithmetic.
    ''' </summary>
    Dim toy

    ''' <summary>
    ''' Recording the press point makes the first drag step measure from here rather than from a
    ''' stale earlier position.
    ''' </summary>
    Private Sub pp00_MouseDown(ByVal sender As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles pp00.MouseDown
        tox = m.X : toy = m.Y
    End Sub

    ''' <summary>
    ''' Each left-button move adds the pointer's change since the previous event to the value nval
    ''' reads from px20, e.g. tox 10, m.X 14, px20 "100" gives "104" and tox 14.
    ''' </summary>
    Private Sub pp00_MouseMove(ByVal sender As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles pp00.MouseMove
        ' Without the left button held, the offsets stay unchanged.
        If m.Button <> Windows.Forms.MouseButtons.Left Then pc07.Focus() : Exit Sub
        '
        px20.Text = nval(px20.Text) + m.X - tox : tox = m.X
        ' Resetting toy makes the next move add only its own increment.
        px21.Text = nval(px21.Text) + m.Y - toy : toy = m.Y
        '
        pp00.Refresh()
        '
        pc07.Focus()
    End Sub

    Private Sub Punz_TextChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        p2c1.TextChanged, p2c2.TextChanged, TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, p_cb1.TextChanged, p_cb2.TextChanged, p_cb3.TextChanged, p_cb4.TextChanged, CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, ComboBox1.TextChanged, ComboBox2.TextChanged, P_tb01.TextChanged, P_tb02.TextChanged, P_tb03.TextChanged, P_tb04.TextChanged, P_tb05.TextChanged, P_tb06.TextChanged, P_tb07.TextChanged, P_tb08.TextChanged, P_tb10.TextChanged
        ' Until f_iniciado is nonzero, edits trigger no recalculation or redraw.
        If f_iniciado = 0 Then Exit Sub
        '
        If sender.name = "p2c1" Or sender.name = "p2c2" Then a_botones(1, p2c1.Text, p2c2.Text)
        ' P2_Dib is recalculated and redrawn on every listed change; p2c1 or p2c2 edits first pass
        ' both texts to a_botones.
        Punz_calcula() : P2_Dib.Refresh()
    End Sub

End Class
