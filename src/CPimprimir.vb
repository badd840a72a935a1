''' <summary>
''' A print-preview form that reads the page setup dialog's settings into public fields, scales a
''' preview panel to the paper's shape, and prints through a PrintDocument whose pages, like the
''' preview, are drawn by handlers in CPmain. On first load, settings are read without showing the
''' dialog. Resizing recomputes the scale ieprev, and two buttons choose fit-to-width (ivpag 0) or
''' fit-whole-page (ivpag 1). iniciado marks a completed first load and is cleared on closing.
''' </summary>
Public Class CPimprimir
    Dim Imp_area_pd As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument()
    Dim iniciado = 0
    Public im_iz, im_der, im_sup, im_inf, ieprev, ieimp, ipan, ipal, ipap, ivpag

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf Imprimir_Load
    End Sub

    Private Sub Imprimir_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        PageSetupDialog1.Document = Imp_area_pd
        ' Quitar antes de añadir deja un solo manejador aunque el diálogo se abra varias veces.
        RemoveHandler Imp_area.Paint, AddressOf CPmain.Imp_area_Paint
        AddHandler Imp_area.Paint, AddressOf CPmain.Imp_area_Paint
        RemoveHandler Imp_area_pd.PrintPage, AddressOf CPmain.Imp_area_print
        AddHandler Imp_area_pd.PrintPage, AddressOf CPmain.Imp_area_print
        ' While iniciado is still 0, this call skips showing the dialog and only reads its default
        ' settings.
        If iniciado = 0 Then imp_b02_Click(sender, e)
        iniciado = 1
    End Sub
    Private Sub Imprimir_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        iniciado = 0
    End Sub
    Private Sub Imprimir_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        imp_b02.Location = New Point(Me.Width - 42, imp_b02.Location.Y)
        imp_b01.Location = New Point(Me.Width - 70, imp_b01.Location.Y)
        imp_b03.Location = New Point(Me.Width - 98, imp_b03.Location.Y)
        imp_b04.Location = New Point(Me.Width - 126, imp_b04.Location.Y)
        Dim izq, der
        ' In landscape the paper's height becomes the horizontal extent, so izq is always the
        ' on-screen width.
        If ipap = 1 Then
            izq = ipal : der = ipan
        Else
            izq = ipan : der = ipal
        End If
        ieprev = (Me.Width - 32) / izq
        ' Example: paper 850x1100, form 882x700 gives 850/850 = 1 by width but 610/1100 ≈ 0.555 by
        ' height, so whole-page mode uses 0.555.
        If ivpag = 1 And (((Me.Width - 32) / izq) > ((Me.Height - 90) / der)) Then ieprev = (Me.Height - 90) / der
        ' The floor keeps the panel from shrinking to nothing or going negative when the window is
        ' tiny.
        If ieprev < 0.01 Then ieprev = 0.01
        Imp_area.Width = (izq * ieprev)
        Imp_area.Height = (der * ieprev)
        Imp_area.Location = New Point((Me.Width - Imp_area.Width) / 2, 54 - 14)
        Imp_area.Refresh()
    End Sub
    Private Sub imp_b02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imp_b02.Click
        If iniciado = 1 Then PageSetupDialog1.ShowDialog()
        im_iz = PageSetupDialog1.PageSettings.Margins.Left
        im_sup = PageSetupDialog1.PageSettings.Margins.Top
        im_inf = PageSetupDialog1.PageSettings.Margins.Bottom
        im_der = PageSetupDialog1.PageSettings.Margins.Right
        If PageSetupDialog1.PageSettings.Landscape = True Then ipap = 1 Else ipap = 0
        ipan = PageSetupDialog1.PageSettings.PaperSize.Width
        ipal = PageSetupDialog1.PageSettings.PaperSize.Height
        ' Example: 850 wide with 100 margins each side gives 0.95*650/850 ≈ 0.726.
        ieimp = (0.95 * (ipan - im_iz - im_der)) / ipan
        Imprimir_Resize(sender, e)
    End Sub
    Private Sub imp_b01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_b01.Click
        Imp_area_pd.Print()
    End Sub
    Private Sub imp_b04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_b04.Click
        ivpag = 1
        Imprimir_Resize(sender, e)
    End Sub
    Private Sub imp_b03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_b03.Click
        ivpag = 0
        Imprimir_Resize(sender, e)
    End Sub

End Class
