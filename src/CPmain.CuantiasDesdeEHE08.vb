' Opens the Cuantías tab from another tab and preloads it with values already entered there. pb00
' and pb01 take the same path, from setting the origin to copying fields. They differ only in
' which pair of buttons and which label they make visible, so the user sees different actions on
' the shared tab.
Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the tag of the tab that opened Cuantías; both handlers store the string "p08".
    ''' </summary>
    Dim solapa_origen As Object

    Friend WithEvents Cuantías As System.Windows.Forms.TabPage
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents cb00 As System.Windows.Forms.Button
    Friend WithEvents cb02 As System.Windows.Forms.Button
    Friend WithEvents cb03 As System.Windows.Forms.Button
    Friend WithEvents cb01 As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label

#Region "PREVIOS"
    Private Sub pb00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb00.Click
        solapa_origen = "p08"
        ' pb00 reveals cb00, cb01 and Label71, while pb01 reveals cb02, cb03 and Label72; neither
        ' handler hides the other pair.
        cb00.Visible = True
        cb01.Visible = True
        Label71.Visible = True
        nApagaSolapas()
        ' Set after nApagaSolapas, so Cuantías ends enabled whatever that call changed.
        Cuantías.Enabled = True
        f_t00.SelectedTab = Cuantías : TextBox49.Focus()
        ' Each source value passes through nval before it is copied.
        TextBox49.Text = nval(px02.Text)
        TextBox17.Text = nval(px03.Text) : ComboBox27.Text = nval(pc04.Text)
        TextBox21.Text = nval(pr53.Text) : TextBox22.Text = nval(pr52.Text)
    End Sub

    Private Sub pb01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb01.Click
        solapa_origen = "p08"
        cb02.Visible = True
        cb03.Visible = True
        Label72.Visible = True
        nApagaSolapas()
        Cuantías.Enabled = True
        f_t00.SelectedTab = Cuantías : TextBox49.Focus()
        TextBox49.Text = nval(px02.Text)
        TextBox17.Text = nval(px03.Text) : ComboBox27.Text = nval(pc04.Text)
        TextBox21.Text = nval(pr53.Text) : TextBox22.Text = nval(pr52.Text)
    End Sub
#End Region

End Class
