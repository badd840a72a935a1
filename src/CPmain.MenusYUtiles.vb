' Event handlers and helpers for the main form: dragging on P2_Dib moves the drawing offset shown
' in TextBox11 and TextBox12, and Button2 and Button4 carry values from the punching tab into the
' Cuantías tab. Those two buttons first lock every tab and show soltapa, then re-enable only
' Cuantías and copy values through nval. Writing those values raises TextChanged, which
' Cuant_TextChange turns into a C_Calcula recalculation. Menu items either switch tabs or call the
' fb00 to fb02 button handlers.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    Public tex As String

    ''' <summary>
    ''' Source values that Button2 and Button4 copy into the Cuantías tab.
    ''' </summary>
    Friend WithEvents P_tb04 As System.Windows.Forms.TextBox
    Friend WithEvents P_tb03 As System.Windows.Forms.TextBox
    Friend WithEvents p_cb3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Dominios As System.Windows.Forms.TabPage

    Private Sub P2_Dib_MouseDown(ByVal sender As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles P2_Dib.MouseDown
        ' Records the press point so the first MouseMove measures its movement from here.
        tox = m.X : toy = m.Y
    End Sub
    Private Sub P2_Dib_MouseMove(ByVal sender As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles P2_Dib.MouseMove
        If m.Button = MouseButtons.Left Then
            ' Writes ox plus only the movement since the previous event, then moves the reference
            ' point; pressing at X 100 and moving to 104 with ox 20 shows 24.
            TextBox11.Text = ox + m.X - tox : tox = m.X
            TextBox12.Text = oy + m.Y - toy : toy = m.Y
            P2_Dib.Refresh()
        End If
        ' Runs on every move, even with no button held.
        ComboBox2.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        solapa_origen = "p98"
        cb00.Visible = True
        cb01.Visible = True
        Label71.Visible = True
        nApagaSolapas()
        ' nApagaSolapas has just disabled Cuantías, so it must be re-enabled before it can be
        ' selected.
        Cuantías.Enabled = True
        f_t00.SelectedTab = Cuantías
        TextBox49.Focus()
        ' Each assignment raises TextChanged and so runs C_Calcula once per copied field.
        TextBox49.Text = nval(P_tb03.Text)
        TextBox17.Text = nval(P_tb04.Text)
        ComboBox27.Text = nval(p_cb3.Text)
        TextBox21.Text = nval(Label46.Text)
        TextBox22.Text = nval(Label45.Text)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        solapa_origen = "p98"
        cb02.Visible = True
        cb03.Visible = True
        Label72.Visible = True
        nApagaSolapas()
        Cuantías.Enabled = True
        f_t00.SelectedTab = Cuantías
        TextBox49.Focus()
        TextBox49.Text = nval(P_tb03.Text)
        TextBox17.Text = nval(P_tb04.Text)
        ComboBox27.Text = nval(p_cb3.Text)
        ' Differs from Button2 only in the controls it shows and in reading Label55 and Label38
        ' instead of Label46 and Label45.
        TextBox21.Text = nval(Label55.Text)
        TextBox22.Text = nval(Label38.Text)
    End Sub

    ''' <summary>
    ''' Turns decimal commas into periods before Val, so "12,5 cm" gives 12.5. Val reads only the
    ''' leading numeric part, so empty or non-numeric text gives 0.
    ''' </summary>
    Function nval(ByVal texto As String)
        Dim i As Long
        Dim cs As String
        Dim nu As String = ""
        For i = 1 To Len(texto)
            cs = Mid(texto, i, 1)
            If cs = "," Then cs = "."
            nu = nu + cs
        Next
        Return Val(nu)
    End Function
    ''' <summary>
    ''' Disables all four tabs and raises soltapa over them; nEnciendeSolapas undoes exactly these
    ''' steps. The returned 0 carries no meaning.
    ''' </summary>
    Private Function nApagaSolapas()
        Punz98.Enabled = False
        Punz08.Enabled = False
        Cuantías.Enabled = False
        Dominios.Enabled = False
        soltapa.Visible = True
        soltapa.BringToFront()
        f_t00.TabStop = False
        Return 0
    End Function

    Private Function nEnciendeSolapas()
        Punz98.Enabled = True
        Punz08.Enabled = True
        Cuantías.Enabled = True
        Dominios.Enabled = True
        soltapa.Visible = False
        f_t00.TabStop = True
        Return 0
    End Function


    ''' <summary>
    ''' Rewrites the argument in place; text of zero or one character is left as it is. Each output
    ''' character except the first is the code difference between an input character and the one
    ''' before it, plus 225 when below 30; 251 and 252 become line feed and carriage return. The
    ''' first output character is the first input code minus 7. For example, "AC" gives Chr(58)
    ''' followed by Chr(227), since 67 minus 65 is 2 and 2 plus 225 is 227.
    ''' </summary>
    Public Sub dc(ByRef tex)
        Dim i As Integer
        Dim s As Integer
        Dim a As String = ""
        If Len(tex) > 1 Then
            s = Asc(Mid(tex, Len(tex), 1))
            For i = Len(tex) To 2 Step -1
                s = Asc(Mid(tex, i, 1)) - Asc(Mid(tex, i - 1, 1))
                If s < 30 Then s = s + 225
                If s = 251 Then s = 10
                If s = 252 Then s = 13
                a = Chr(s) & a
            Next
            s = Asc(Mid(tex, 1, 1)) - 7
            If s < 30 Then s = s + 225
            tex = Chr(s) & a
        End If
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        ' The menu items only delegate, so save, delete and print behave exactly like their
        ' buttons.
        fb00_Click(sender, e)
    End Sub

    Private Sub BorrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripMenuItem.Click
        fb01_Click(sender, e)
    End Sub

    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click
        fb02_Click(sender, e)
    End Sub

    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem1.Click
        End
    End Sub

    Private Sub PunzonamientoEHE2008ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PunzonamientoEHE2008ToolStripMenuItem.Click
        f_t00.SelectedTab = Punz08
    End Sub

    Private Sub PunzonamientoEHE98ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PunzonamientoEHE98ToolStripMenuItem.Click
        f_t00.SelectedTab = Punz98
    End Sub

    Private Sub CuantíasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuantíasToolStripMenuItem.Click
        f_t00.SelectedTab = Cuantías
    End Sub


    Private Sub AcercaDeCalcútilesDalritecToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeCalcútilesPinoToolStripMenuItem.Click
        My.Forms.CPabout.ShowDialog()
    End Sub

    Private Sub Cuant_TextChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged, TextBox21.TextChanged, TextBox20.TextChanged, TextBox14.TextChanged, TextBox13.TextChanged, TextBox23.TextChanged, ComboBox6.TextChanged, ComboBox5.TextChanged, TextBox16.TextChanged, TextBox15.TextChanged, ComboBox3.TextChanged, ComboBox4.TextChanged, ComboBox12.TextChanged, ComboBox11.TextChanged, TextBox24.TextChanged, TextBox25.TextChanged, ComboBox18.TextChanged, TextBox35.TextChanged, TextBox36.TextChanged, ComboBox19.TextChanged, ComboBox20.TextChanged, TextBox37.TextChanged, TextBox38.TextChanged, TextBox39.TextChanged, TextBox40.TextChanged, TextBox41.TextChanged, TextBox42.TextChanged, ComboBox21.TextChanged, ComboBox22.TextChanged, ComboBox23.TextChanged, ComboBox24.TextChanged, TextBox43.TextChanged, TextBox44.TextChanged, ComboBox25.TextChanged, ComboBox26.TextChanged, TextBox45.TextChanged, TextBox46.TextChanged, TextBox47.TextChanged, ComboBox27.TextChanged, TextBox49.TextChanged, TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox26.TextChanged, TextBox27.TextChanged, TextBox28.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, TextBox31.TextChanged, TextBox32.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, ComboBox7.TextChanged, ComboBox8.TextChanged, ComboBox9.TextChanged, ComboBox10.TextChanged, ComboBox13.TextChanged, ComboBox14.TextChanged, ComboBox15.TextChanged, ComboBox16.TextChanged, ComboBox17.TextChanged
        ' Any edit in the listed inputs triggers a full recalculation.
        C_Calcula()
    End Sub


End Class
