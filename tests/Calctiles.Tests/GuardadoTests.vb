Imports System.IO

Public Class GuardadoTests

    <Fact>
    Public Sub GuardarYElegirDeNuevoRestauraLaSolapaEHE08()
        Ui.Run(Sub()
                   Dim f = Ui.Abrir()
                   Try
                       f.pc00.Text = "Obra"
                       f.pc01.Text = "Pilar 1"
                       f.px02.Text = "0,35"
                       f.ph01.Checked = True
                       Assert.True(f.fb00.Enabled)
                       f.fb00.PerformClick()
                       Assert.Equal("Sobreescribir", f.GuardarToolStripMenuItem.Text)
                       Assert.Contains("Pilar 1", File.ReadAllText("calcup.dat"))
                       f.pc01.Text = "Pilar 2"
                       f.px02.Text = "0,40"
                       f.ph01.Checked = False
                       f.fb00.PerformClick()
                       f.pc01.SelectedIndex = f.pc01.Items.IndexOf("Pilar 1")
                       Assert.Equal("0,35", f.px02.Text)
                       Assert.True(f.ph01.Checked)
                       f.pc01.SelectedIndex = f.pc01.Items.IndexOf("Pilar 2")
                       Assert.Equal("0,40", f.px02.Text)
                       Assert.False(f.ph01.Checked)
                   Finally
                       Ui.Cerrar(f)
                   End Try
               End Sub)
    End Sub

End Class
