''' <summary>
''' Closes the window when the Aceptar button is clicked, and does nothing else.
''' </summary>
Public Class CPabout

    Private Sub Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aceptar.Click
        Me.Close()
    End Sub

End Class
