''' <summary>
''' Works the save, overwrite, delete and trash commands of both punching tabs and checks calcup.dat
''' and the combos. n = 0 picks Punz08 and its controls, and any other value picks Punz98. Estado
''' takes a snapshot of every input on the tab, so an element can be compared after it is chosen
''' again. Saving goes through fb00 or the Guardar menu item and deleting through fb01. Replaced or
''' deleted copies end up under the project ZZ-[Papelera], named after project and element with a
''' timestamp.
''' </summary>
Public Class GuardadoTests

    ' The project and element combos of each punching tab, and some of its inputs.
    Private Function Solapa(ByVal f As CPmain, ByVal n As Integer) As TabPage
        Return If(n = 0, f.Punz08, f.Punz98)
    End Function
    Private Function Proyecto(ByVal f As CPmain, ByVal n As Integer) As ComboBox
        Return If(n = 0, f.pc00, f.p2c1)
    End Function
    Private Function Elemento(ByVal f As CPmain, ByVal n As Integer) As ComboBox
        Return If(n = 0, f.pc01, f.p2c2)
    End Function
    Private Function Entradas(ByVal f As CPmain, ByVal n As Integer) As Control()
        ' Rellenar relies on this order: a text input, the position combo, a check box, then two
        ' more text inputs.
        Return If(n = 0, New Control() {f.px02, f.pc05, f.ph01, f.px17, f.px21},
                         New Control() {f.P_tb03, f.p_cb4, f.CheckBox1, f.TextBox7, f.TextBox12})
    End Function

    ' Every input of the tab, but its project and element: text, or the state of a check box.
    Private Function Estado(ByVal f As CPmain, ByVal n As Integer) As String
        Dim s As New List(Of String)
        ' Walks the control tree depth first with a stack; children are pushed before the skip, so
        ' only the two combos themselves are left out.
        Dim pendientes As New Stack(Of Control)({Solapa(f, n)})
        Do While pendientes.Count > 0
            Dim c = pendientes.Pop()
            For Each h As Control In c.Controls
                pendientes.Push(h)
            Next
            If c Is Proyecto(f, n) Or c Is Elemento(f, n) Then Continue Do
            If TypeOf c Is CheckBox Then s.Add(c.Name & "=" & CType(c, CheckBox).Checked)
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then s.Add(c.Name & "=" & c.Text)
        Loop
        ' Sorting makes the snapshot independent of the walk order, so two states compare as plain
        ' strings.
        s.Sort()
        Return String.Join(";", s)
    End Function

    Private Sub Rellenar(ByVal f As CPmain, ByVal n As Integer, ByVal valores As Object())
        Dim c = Entradas(f, n)
        For i = 0 To c.Length - 1
            ' valores must line up with Entradas by index: a check box takes its item as Boolean,
            ' and any other control takes it as text.
            If TypeOf c(i) Is CheckBox Then CType(c(i), CheckBox).Checked = valores(i) Else c(i).Text = valores(i)
        Next
    End Sub

    Private Sub Elegir(ByVal combo As ComboBox, ByVal texto As String)
        ' A missing text gives −1, which leaves the combo with nothing selected.
        combo.SelectedIndex = combo.Items.IndexOf(texto)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub GuardarEscribeElRegistroYPasaASobreescribir(ByVal n As Integer)
        Ui.ConFormulario(Sub(f)
                             f.f_t00.SelectedTab = Solapa(f, n)
                             Proyecto(f, n).Text = "Obra"
                             Elemento(f, n).Text = "Pilar 1"
                             Assert.Equal("Guardar", f.GuardarToolStripMenuItem.Text)
                             f.fb00.PerformClick()
                             Dim datos = File.ReadAllText("calcup.dat", Text.Encoding.GetEncoding(28591))
                             ' The file is read in code page 28591 and must hold the tab number,
                             ' project and element on consecutive lines, each ended by a line
                             ' feed.
                             Assert.Contains(n & vbLf & "Obra" & vbLf & "Pilar 1" & vbLf, datos)
                             ' Once the element has been saved, the menu item offers
                             ' Sobreescribir.
                             Assert.Equal("Sobreescribir", f.GuardarToolStripMenuItem.Text)
                             Assert.True(Proyecto(f, n).Items.Contains("Obra"))
                         End Sub)
    End Sub

    <Fact>
    Public Sub SobreescribirMueveLaCopiaAnteriorALaPapelera()
        Ui.ConFormulario(Sub(f)
                             f.pc00.Text = "Obra"
                             f.pc01.Text = "Pilar 1"
                             f.px02.Text = "0,35"
                             f.fb00.PerformClick()
                             f.px02.Text = "0,40"
                             ' The earlier copy survives as the only element of ZZ-[Papelera],
                             ' named with the save time in brackets, and still holds 0,35.
                             f.GuardarToolStripMenuItem.PerformClick()
                             Assert.True(f.pc00.Items.Contains("ZZ-[Papelera]"))
                             Elegir(f.pc00, "ZZ-[Papelera]")
                             Dim viejo = Assert.Single(f.pc01.Items.Cast(Of String)())
                             Assert.Matches("^Obra - Pilar 1 \[\d+/\d+/\d{4} - \d\d:\d\d:\d\d\]$", viejo)
                             Elegir(f.pc01, viejo)
                             Assert.Equal("0,35", f.px02.Text)
                             Elegir(f.pc00, "Obra")
                             Elegir(f.pc01, "Pilar 1")
                             Assert.Equal("0,40", f.px02.Text)
                         End Sub)
    End Sub

    <Theory>
    <InlineData(0, "0,35", 2, True, "5", "90", "0,40", 3, False, "7", "140")>
    <InlineData(1, "0,35", 2, True, "5", "60", "0,40", 3, False, "7", "80")>
    Public Sub ElegirUnElementoRestauraTodasSusEntradas(ByVal n As Integer, ByVal a1 As String, ByVal a2 As Integer, ByVal a3 As Boolean, ByVal a4 As String, ByVal a5 As String,
                                                        ByVal b1 As String, ByVal b2 As Integer, ByVal b3 As Boolean, ByVal b4 As String, ByVal b5 As String)
        Ui.ConFormulario(Sub(f)
                             f.f_t00.SelectedTab = Solapa(f, n)
                             Proyecto(f, n).Text = "Obra"
                             Elemento(f, n).Text = "A"
                             ' The combo's item a2 is passed rather than its index, because
                             ' Rellenar sets text.
                             Rellenar(f, n, {a1, CType(Entradas(f, n)(1), ComboBox).Items(a2), a3, a4, a5})
                             Dim estadoA = Estado(f, n)
                             f.fb00.PerformClick()
                             Elemento(f, n).Text = "B"
                             Rellenar(f, n, {b1, CType(Entradas(f, n)(1), ComboBox).Items(b2), b3, b4, b5})
                             Dim estadoB = Estado(f, n)
                             ' The two rows differ in every filled input, so a restore that mixed
                             ' A and B would fail.
                             Assert.NotEqual(estadoA, estadoB)
                             f.fb00.PerformClick()
                             Elegir(Elemento(f, n), "A")
                             Assert.Equal(estadoA, Estado(f, n))
                             Elegir(Elemento(f, n), "B")
                             Assert.Equal(estadoB, Estado(f, n))
                         End Sub)
    End Sub

    <Fact>
    Public Sub BorrarPasaPorLaPapeleraYDejaElArchivoComoEstaba()
        Ui.ConFormulario(Sub(f)
                             f.pc00.Text = "Obra"
                             f.pc01.Text = "Pilar 0"
                             f.fb00.PerformClick()
                             ' Only Pilar 0 is saved at this point; after Pilar 1 is saved,
                             ' deleted and then deleted again from the trash, the file must match
                             ' these bytes exactly.
                             Dim antes = File.ReadAllBytes("calcup.dat")
                             f.pc01.Text = "Pilar 1"
                             f.fb00.PerformClick()
                             f.fb01.PerformClick()
                             Assert.False(f.pc01.Items.Contains("Pilar 1"))
                             Elegir(f.pc00, "ZZ-[Papelera]")
                             ' The trash holds only the deleted Pilar 1, so index 0 is its copy.
                             f.pc01.SelectedIndex = 0
                             Assert.StartsWith("Obra - Pilar 1 [", f.pc01.Text)
                             Assert.True(f.BorrarToolStripMenuItem.Enabled)
                             f.BorrarToolStripMenuItem.PerformClick()
                             Assert.Empty(f.pc01.Items)
                             Assert.Equal(antes, File.ReadAllBytes("calcup.dat"))
                         End Sub)
    End Sub

    <Fact>
    Public Sub LosBotonesSiguenAlElementoYALaSolapa()
        Ui.ConFormulario(Sub(f)
                             Dim estado = Function() String.Join(",", f.fb00.Enabled, f.fb01.Enabled, f.fb02.Enabled, f.GuardarToolStripMenuItem.Text,
                                                                 f.GuardarToolStripMenuItem.Enabled, f.BorrarToolStripMenuItem.Enabled, f.ImprimirToolStripMenuItem.Enabled)
                             f.pc00.Text = "Obra"
                             f.pc01.Text = ""
                             ' With no element name only fb02 and Imprimir are enabled; a new name
                             ' enables saving, a saved one enables deleting too, and inside the
                             ' trash saving is off while deleting stays on.
                             Assert.Equal("False,False,True,Guardar,False,False,True", estado())
                             f.pc01.Text = "Pilar 1"
                             Assert.Equal("True,False,True,Guardar,True,False,True", estado())
                             f.fb00.PerformClick()
                             Assert.Equal("True,True,True,Sobreescribir,True,True,True", estado())
                             f.fb01.PerformClick()
                             Elegir(f.pc00, "ZZ-[Papelera]")
                             f.pc01.SelectedIndex = 0
                             Assert.Equal("False,True,True,Guardar,False,True,True", estado())
                             ' On Cuantías every command is disabled and the menu reads Guardar.
                             f.f_t00.SelectedTab = f.Cuantías
                             Assert.Equal("False,False,False,Guardar,False,False,False", estado())
                         End Sub)
    End Sub

End Class
