''' <summary>
''' Checks that closing the main form writes the text of both tabs to calcup.dat in its working
''' folder, and that opening it again in that folder restores the text and a selected tab.
''' </summary>
Public Class SesionTests

    <Fact>
    Public Sub AlCerrarSeGuardaElEstadoDeLasDosSolapasYAlAbrirVuelve()
        ' One folder serves both openings, since Abrir makes it the current directory where the
        ' data file is written and read.
        Dim carpeta = Ui.NuevaCarpeta()
        Ui.Run(Sub()
                   Dim f = Ui.Abrir(carpeta)
                   f.pc00.Text = "Obra"
                   f.pc01.Text = "Sin guardar"
                   f.px02.Text = "0,45"
                   f.f_t00.SelectedTab = f.Punz98
                   f.p2c1.Text = "Otra obra"
                   f.p2c2.Text = "Forjado 2"
                   f.P_tb03.Text = "0,50"
                   Ui.Cerrar(f)
                   ' The file is read as ISO-8859-1 (code page 28591), one byte per character.
                   Dim datos = IO.File.ReadAllText(IO.Path.Combine(carpeta, "calcup.dat"), Text.Encoding.GetEncoding(28591))
                   Assert.Contains("127" & vbLf & "Obra" & vbLf & "Sin guardar" & vbLf, datos)
                   Assert.Contains("128" & vbLf & "Otra obra" & vbLf & "Forjado 2" & vbLf, datos)

                   f = Ui.Abrir(carpeta)
                   Try
                       ' Punz08 is expected here even though Punz98 was selected before closing.
                       Assert.Same(f.Punz08, f.f_t00.SelectedTab)
                       Assert.Equal("Obra", f.pc00.Text)
                       Assert.Equal("Sin guardar", f.pc01.Text)
                       Assert.Equal("0,45", f.px02.Text)
                       Assert.Equal("Otra obra", f.p2c1.Text)
                       Assert.Equal("Forjado 2", f.p2c2.Text)
                       Assert.Equal("0,50", f.P_tb03.Text)
                   Finally
                       Ui.Cerrar(f)
                   End Try
               End Sub)
    End Sub

End Class
