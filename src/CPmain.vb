Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

#Region "Datos comunes con CPedit"

    'Nota: A partir de la versión 1.99 comentada a partir de aquí

    'Elementos para la pestaña 2
    Dim p2c(1) As Control
    ''' <summary>
    ''' Untyped, so every element is Object; 6 rows by 2 columns.
    ''' </summary>
    Dim p2pc(5, 1)

    'Elementos para la zona común
    Dim cc(1) As Control
    Dim cpc(5, 1)

    'Elementos del formulario
    Dim fsol(10) As Label
    Dim pfsol(10, 5)
    Dim ft(1) As TabControl
    Dim fb(3) As Button
    Dim pfb(3, 5)
    Dim f_iniciado = 0
    Dim f_bl = ""       'Todo en minúsculas
    Dim f_noreg = ""    'Todo en minúsculas

    'Elementos del menú
    'Menu archivo
    Dim pl(150) As Label
    ''' <summary>
    ''' Rows line up with pl by index, and VB bounds are inclusive, so this holds 6 values for each
    ''' of 151 labels; the other pp arrays pair the same way.
    ''' </summary>
    Dim ppl(150, 5)
    Dim pp(1) As PictureBox
    Dim ppp(1, 5)
    Dim pg(7) As GroupBox
    Dim ppg(7, 5)
    Dim pft(1, 5)
    Dim pb(5) As Button
    Dim ppb(5, 5)
    Dim pc(8) As ComboBox
    Dim ppc(8, 5)
    Dim px(22) As TextBox
    Dim ppx(22, 5)
    Dim pr(55) As Label
    Dim ppr(55, 5)
    Dim ph(3) As CheckBox
    Dim pph(3, 5)

    Dim pd(100)     'Guardará nombre y vinculo de los documentos

    'Constantes
    Dim pi = Math.PI

    'Generales
    Dim a_nombre = "calcup.dat"     'Nombre del archivo a abrir
    Dim a_papelera = "ZZ-[Papelera]"
    ''' <summary>
    ''' Upper bound 1 gives two bytes until the file contents replace it.
    ''' </summary>
    Dim a_todo(1) As Byte           'Datos completos del archivo abierto
    Dim a_tam = 1                   'Tamaño del archivo de datos
    Dim a_reg(100) As String        'Control de registros del archivo a abrir
    Dim a_proy(0) As String         'Carga los nombres de proyectos
    Dim a_elem(0) As String         'Carga el elemento activo de cada proyecto
    Dim a_proyelem(1) As ComboBox
    Dim a_textos(2, 0) As String    'Textos complementarios para alertas
    'Menu archivo: Zona de la gráfica
    Dim pox = 130                   'Origen de ejes (píxeles) (inicial)
    Dim poy = 110                   'Origen de ejes (píxeles) (inicial)
    Dim pesc = 50                   'Escala píxeles/unidad (inicial)
    Dim ox = 117                    'Origen de ejes (píxeles) (para el papel)
    Dim oy = 67                     'Origen de ejes (píxeles) (para el papel)
    Dim esc = 50                    'Escala a aplicar para el papel
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on an explicit Dispose, not when called from the
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call stays last so the form itself is released after its components.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

End Class
