<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CPimprimir
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPimprimir))
        Me.Imp_area = New System.Windows.Forms.PictureBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.imp_b01 = New System.Windows.Forms.Button
        Me.imp_b02 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imp_b03 = New System.Windows.Forms.Button
        Me.imp_b04 = New System.Windows.Forms.Button
        CType(Me.Imp_area, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Imp_area
        '
        Me.Imp_area.BackColor = System.Drawing.SystemColors.Window
        Me.Imp_area.Location = New System.Drawing.Point(12, 54)
        Me.Imp_area.Name = "Imp_area"
        Me.Imp_area.Size = New System.Drawing.Size(450, 201)
        Me.Imp_area.TabIndex = 0
        Me.Imp_area.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'imp_b01
        '
        Me.imp_b01.Image = CType(resources.GetObject("imp_b01.Image"), System.Drawing.Image)
        Me.imp_b01.Location = New System.Drawing.Point(412, 12)
        Me.imp_b01.Name = "imp_b01"
        Me.imp_b01.Size = New System.Drawing.Size(22, 22)
        Me.imp_b01.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.imp_b01, "Imprimir")
        Me.imp_b01.UseVisualStyleBackColor = True
        '
        'imp_b02
        '
        Me.imp_b02.Image = CType(resources.GetObject("imp_b02.Image"), System.Drawing.Image)
        Me.imp_b02.Location = New System.Drawing.Point(440, 12)
        Me.imp_b02.Name = "imp_b02"
        Me.imp_b02.Size = New System.Drawing.Size(22, 22)
        Me.imp_b02.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me.imp_b02, "Parámetros de impresión")
        Me.imp_b02.UseVisualStyleBackColor = True
        '
        'imp_b03
        '
        Me.imp_b03.Image = CType(resources.GetObject("imp_b03.Image"), System.Drawing.Image)
        Me.imp_b03.Location = New System.Drawing.Point(384, 12)
        Me.imp_b03.Name = "imp_b03"
        Me.imp_b03.Size = New System.Drawing.Size(22, 22)
        Me.imp_b03.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.imp_b03, "Ancho de página")
        Me.imp_b03.UseVisualStyleBackColor = True
        '
        'imp_b04
        '
        Me.imp_b04.Image = CType(resources.GetObject("imp_b04.Image"), System.Drawing.Image)
        Me.imp_b04.Location = New System.Drawing.Point(356, 12)
        Me.imp_b04.Name = "imp_b04"
        Me.imp_b04.Size = New System.Drawing.Size(22, 22)
        Me.imp_b04.TabIndex = 141
        Me.ToolTip1.SetToolTip(Me.imp_b04, "Página completa")
        Me.imp_b04.UseVisualStyleBackColor = True
        '
        'CPimprimir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(474, 267)
        Me.Controls.Add(Me.imp_b04)
        Me.Controls.Add(Me.imp_b03)
        Me.Controls.Add(Me.imp_b02)
        Me.Controls.Add(Me.imp_b01)
        Me.Controls.Add(Me.Imp_area)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CPimprimir"
        Me.Text = "Imprimir"
        Me.TopMost = True
        CType(Me.Imp_area, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Imp_area As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents imp_b01 As System.Windows.Forms.Button
    Friend WithEvents imp_b02 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents imsup As System.Windows.Forms.Label
    Friend WithEvents imiz As System.Windows.Forms.Label
    Friend WithEvents iminf As System.Windows.Forms.Label
    Friend WithEvents imder As System.Windows.Forms.Label
    Friend WithEvents imp_b03 As System.Windows.Forms.Button
    Friend WithEvents imp_b04 As System.Windows.Forms.Button
End Class
