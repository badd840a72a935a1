''' <summary>
''' Opens the main form and checks its first state: the tabs Punz08, Punz98 and Cuantías in that
''' order, Punz08 selected, and its results already worked out.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Public Sub ElFormularioPrincipalArrancaYCalculaLaSolapaEHE08()
        Ui.ConFormulario(Sub(f)
                             Assert.Equal(New String() {"Punz08", "Punz98", "Cuantías"},
                                          f.f_t00.TabPages.Cast(Of TabPage)().Select(Function(t) t.Name).ToArray())
                             Assert.Same(f.Punz08, f.f_t00.SelectedTab)
                             ' The comma becomes a point so the invariant culture accepts the
                             ' decimal text the form shows.
                             Assert.True(Double.TryParse(f.pr38.Text.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Nothing))
                             Assert.Contains(f.pr39.Text, {"NECESITA armadura", "No necesita armadura"})
                         End Sub)
    End Sub

End Class
