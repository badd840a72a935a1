Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handler methods in any part of this partial class attach to these controls
    ''' through Handles clauses, and assigning a new control to the field moves those handlers to
    ''' it.
    ''' </summary>
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeCalcútilesPinoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Friend access makes each of these controls reachable from any code in the same assembly, not
    ''' only from this form.
    ''' </summary>
    Friend WithEvents pc00 As System.Windows.Forms.ComboBox
    Friend WithEvents fb00 As System.Windows.Forms.Button
    Friend WithEvents pc01 As System.Windows.Forms.ComboBox
    Friend WithEvents fb01 As System.Windows.Forms.Button
    Friend WithEvents fb02 As System.Windows.Forms.Button
    Friend WithEvents fb03 As System.Windows.Forms.Button
    Friend WithEvents fb04 As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' A WithEvents field that is still Nothing raises no events, so the menu handlers run only
    ''' after these items have been assigned.
    ''' </summary>
    Friend WithEvents ImprimirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CálculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PunzonamientoEHE2008ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PunzonamientoEHE98ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuantíasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The order of these declarations has no effect on tab order or layout.
    ''' </summary>
    Friend WithEvents p2c2 As System.Windows.Forms.ComboBox
    Friend WithEvents p2c1 As System.Windows.Forms.ComboBox
    Friend WithEvents px20 As System.Windows.Forms.TextBox
    Friend WithEvents px21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
End Class
