''' <summary>
''' Drives the main form's menus, resizing and double click, each test through Ui.ConFormulario,
''' which opens the form in an empty folder and closes it afterwards.
''' </summary>
Public Class VentanaTests

    <Fact>
    Public Sub LosMenusEligenSolapaYAbrenElAcercaDe()
        Ui.ConFormulario(Sub(f)
                             f.PunzonamientoEHE98ToolStripMenuItem.PerformClick()
                             Assert.Same(f.Punz98, f.f_t00.SelectedTab)
                             f.CuantíasToolStripMenuItem.PerformClick()
                             Assert.Same(f.Cuantías, f.f_t00.SelectedTab)
                             f.PunzonamientoEHE2008ToolStripMenuItem.PerformClick()
                             Assert.Same(f.Punz08, f.f_t00.SelectedTab)
                             ' Ui.VecesAcercaDe is never reset, so only its rise by one shows that
                             ' this click opened the about dialog.
                             Dim veces = Ui.VecesAcercaDe
                             f.AcercaDeCalcútilesPinoToolStripMenuItem.PerformClick()
                             Assert.Equal(veces + 1, Ui.VecesAcercaDe)
                         End Sub)
    End Sub

    <Fact>
    Public Sub AgrandarEscalaLaSolapaYElDobleClicVuelveAlTamano()
        Ui.ConFormulario(Sub(f)
                             Dim w0 = f.Width, h0 = f.Height
                             Dim g = f.pg00
                             Dim x0 = g.Left, y0 = g.Top, gw = g.Width, gh = g.Height, letra = g.Font.Size
                             ' Width grows by 3/2 and height by 5/4 with integer division, so a
                             ' width of 899 becomes 1348.
                             f.Size = New Size(w0 * 3 \ 2, h0 * 5 \ 4)
                             Assert.InRange(g.Width, gw * 3 \ 2 - 1, gw * 3 \ 2 + 1)
                             Assert.InRange(g.Top, y0 * 5 \ 4 - 1, y0 * 5 \ 4 + 1)
                             ' The font is expected to follow the height ratio alone, compared to
                             ' one decimal place.
                             Assert.Equal(letra * f.Height / h0, g.Font.Size, 1)
                             ' OnDoubleClick is protected, so reflection raises the double click
                             ' without a real mouse.
                             GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                             Assert.Equal(New Size(899, 758), f.Size)
                             Assert.InRange(g.Width, gw * 899 \ w0 - 1, gw * 899 \ w0 + 1)
                         End Sub)
    End Sub

End Class
