''' <summary>
''' Checks printing from the current tab. Vista catches the preview image when CPimprimir opens
''' after fb02, and Tinta and Huella measure and fingerprint that image. A real print must leave a
''' new one-page PDF in the PDF folder under the user profile.
''' </summary>
Public Class ImpresionTests

    <Fact>
    Public Sub LaVistaPreviaDibujaElCalculoDeLaSolapaAbierta()
        Ui.ConFormulario(Sub(f)
                             Dim ehe08 = Vista(f)
                             f.f_t00.SelectedTab = f.Punz98
                             Dim ehe98 = Vista(f)
                             ' More than 1000 dark pixels shows each preview was drawn, and
                             ' different fingerprints show the two tabs drew different content.
                             Assert.True(Tinta(ehe08) > 1000)
                             Assert.True(Tinta(ehe98) > 1000)
                             Assert.NotEqual(Huella(ehe08), Huella(ehe98))
                         End Sub)
    End Sub

    <Fact>
    Public Sub ImprimirDejaUnaPaginaEnLaImpresora()
        Dim salida = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Only PDFs that were absent before the print count as its output.
        Dim antes = If(Directory.Exists(salida), Directory.GetFiles(salida, "*.pdf"), New String() {})
        Ui.ConFormulario(Sub(f)
                             Dim imp = Calcútiles.My.MyProject.Forms.CPimprimir
                             Ui.AlAbrir(imp, Sub() imp.imp_b01.PerformClick())
                             f.fb02.PerformClick()
                         End Sub)
        Dim nuevo As String = Nothing
        ' Polls up to 60 times at 500 ms, about 30 s; if several new files appear, the first one
        ' listed is taken.
        For i = 1 To 60
            If Directory.Exists(salida) Then nuevo = Directory.GetFiles(salida, "*.pdf").Except(antes).FirstOrDefault()
            If nuevo IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(nuevo)
        Threading.Thread.Sleep(500)
        Dim info = Process.Start(New ProcessStartInfo("pdfinfo", """" & nuevo & """") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        Dim texto = info.StandardOutput.ReadToEnd()
        info.WaitForExit()
        ' The Pages line of the pdfinfo output must read exactly 1.
        Assert.Matches("Pages:\s+1\b", texto)
    End Sub

    ' Opens the preview from the print button, as the program does, and keeps its image.
    Private Function Vista(ByVal f As CPmain) As Bitmap
        Dim imp = Calcútiles.My.MyProject.Forms.CPimprimir
        Dim bm As Bitmap = Nothing
        ' The image is taken inside the callback, so bm stays Nothing unless the callback has run
        ' by the time fb02's click returns.
        Ui.AlAbrir(imp, Sub()
                            bm = New Bitmap(imp.Imp_area.Width, imp.Imp_area.Height)
                            imp.Imp_area.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
                        End Sub)
        f.fb02.PerformClick()
        Return bm
    End Function

    Private Function Tinta(ByVal bm As Bitmap) As Integer
        Dim n = 0
        For x = 0 To bm.Width - 1
            For y = 0 To bm.Height - 1
                ' A pixel with brightness under 0,5 counts as ink.
                If bm.GetPixel(x, y).GetBrightness() < 0.5 Then n += 1
            Next
        Next
        Return n
    End Function

    Private Function Huella(ByVal bm As Bitmap) As String
        Dim ms As New MemoryStream()
        ' The PNG bytes in Base64 make a string that is equal only for identical encodings.
        bm.Save(ms, Imaging.ImageFormat.Png)
        Return Convert.ToBase64String(ms.ToArray())
    End Function

End Class
