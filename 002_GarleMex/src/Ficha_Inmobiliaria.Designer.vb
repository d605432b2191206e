<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ficha_Inmobiliaria
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Inmobiliaria))
        Me.Label_Nombre = New System.Windows.Forms.Label()
        Me.TextBox_Nombre = New System.Windows.Forms.TextBox()
        Me.Label_CIF = New System.Windows.Forms.Label()
        Me.TextBox_CIF = New System.Windows.Forms.TextBox()
        Me.Label_Direccion = New System.Windows.Forms.Label()
        Me.TextBox_Direccion = New System.Windows.Forms.TextBox()
        Me.Label_Poblacion = New System.Windows.Forms.Label()
        Me.TextBox_Poblacion = New System.Windows.Forms.TextBox()
        Me.Label_Provincia = New System.Windows.Forms.Label()
        Me.TextBox_Provincia = New System.Windows.Forms.TextBox()
        Me.Label_CodigoPostal = New System.Windows.Forms.Label()
        Me.TextBox_CodigoPostal = New System.Windows.Forms.TextBox()
        Me.Label_Telefonos = New System.Windows.Forms.Label()
        Me.TextBox_Telefonos = New System.Windows.Forms.TextBox()
        Me.Label_Movil = New System.Windows.Forms.Label()
        Me.TextBox_Movil = New System.Windows.Forms.TextBox()
        Me.Label_Fax = New System.Windows.Forms.Label()
        Me.TextBox_Fax = New System.Windows.Forms.TextBox()
        Me.Label_Email = New System.Windows.Forms.Label()
        Me.TextBox_Email = New System.Windows.Forms.TextBox()
        Me.CheckBox_ReferenciaAutomatica = New System.Windows.Forms.CheckBox()
        Me.Button_Guardar = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Salir = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.Label_Nombre.Location = New System.Drawing.Point(20, 23)
        Me.Label_Nombre.Size = New System.Drawing.Size(160, 20)
        Me.Label_Nombre.Text = "Nombre de la Inmobiliaria :"
        Me.TextBox_Nombre.Location = New System.Drawing.Point(190, 20)
        Me.TextBox_Nombre.MaxLength = 100
        Me.TextBox_Nombre.Size = New System.Drawing.Size(400, 20)
        Me.Label_CIF.Location = New System.Drawing.Point(20, 53)
        Me.Label_CIF.Size = New System.Drawing.Size(160, 20)
        Me.Label_CIF.Text = "C.I.F. :"
        Me.TextBox_CIF.Location = New System.Drawing.Point(190, 50)
        Me.TextBox_CIF.MaxLength = 20
        Me.TextBox_CIF.Size = New System.Drawing.Size(400, 20)
        Me.Label_Direccion.Location = New System.Drawing.Point(20, 83)
        Me.Label_Direccion.Size = New System.Drawing.Size(160, 20)
        Me.Label_Direccion.Text = "Dirección :"
        Me.TextBox_Direccion.Location = New System.Drawing.Point(190, 80)
        Me.TextBox_Direccion.MaxLength = 100
        Me.TextBox_Direccion.Size = New System.Drawing.Size(400, 20)
        Me.Label_Poblacion.Location = New System.Drawing.Point(20, 113)
        Me.Label_Poblacion.Size = New System.Drawing.Size(160, 20)
        Me.Label_Poblacion.Text = "Población :"
        Me.TextBox_Poblacion.Location = New System.Drawing.Point(190, 110)
        Me.TextBox_Poblacion.MaxLength = 50
        Me.TextBox_Poblacion.Size = New System.Drawing.Size(400, 20)
        Me.Label_Provincia.Location = New System.Drawing.Point(20, 143)
        Me.Label_Provincia.Size = New System.Drawing.Size(160, 20)
        Me.Label_Provincia.Text = "Provincia :"
        Me.TextBox_Provincia.Location = New System.Drawing.Point(190, 140)
        Me.TextBox_Provincia.MaxLength = 50
        Me.TextBox_Provincia.Size = New System.Drawing.Size(400, 20)
        Me.Label_CodigoPostal.Location = New System.Drawing.Point(20, 173)
        Me.Label_CodigoPostal.Size = New System.Drawing.Size(160, 20)
        Me.Label_CodigoPostal.Text = "Código Postal :"
        Me.TextBox_CodigoPostal.Location = New System.Drawing.Point(190, 170)
        Me.TextBox_CodigoPostal.MaxLength = 10
        Me.TextBox_CodigoPostal.Size = New System.Drawing.Size(400, 20)
        Me.Label_Telefonos.Location = New System.Drawing.Point(20, 203)
        Me.Label_Telefonos.Size = New System.Drawing.Size(160, 20)
        Me.Label_Telefonos.Text = "Teléfonos :"
        Me.TextBox_Telefonos.Location = New System.Drawing.Point(190, 200)
        Me.TextBox_Telefonos.MaxLength = 30
        Me.TextBox_Telefonos.Size = New System.Drawing.Size(400, 20)
        Me.Label_Movil.Location = New System.Drawing.Point(20, 233)
        Me.Label_Movil.Size = New System.Drawing.Size(160, 20)
        Me.Label_Movil.Text = "Móvil :"
        Me.TextBox_Movil.Location = New System.Drawing.Point(190, 230)
        Me.TextBox_Movil.MaxLength = 30
        Me.TextBox_Movil.Size = New System.Drawing.Size(400, 20)
        Me.Label_Fax.Location = New System.Drawing.Point(20, 263)
        Me.Label_Fax.Size = New System.Drawing.Size(160, 20)
        Me.Label_Fax.Text = "Fax :"
        Me.TextBox_Fax.Location = New System.Drawing.Point(190, 260)
        Me.TextBox_Fax.MaxLength = 30
        Me.TextBox_Fax.Size = New System.Drawing.Size(400, 20)
        Me.Label_Email.Location = New System.Drawing.Point(20, 293)
        Me.Label_Email.Size = New System.Drawing.Size(160, 20)
        Me.Label_Email.Text = "Email :"
        Me.TextBox_Email.Location = New System.Drawing.Point(190, 290)
        Me.TextBox_Email.MaxLength = 100
        Me.TextBox_Email.Size = New System.Drawing.Size(400, 20)
        Me.CheckBox_ReferenciaAutomatica.Location = New System.Drawing.Point(190, 320)
        Me.CheckBox_ReferenciaAutomatica.Size = New System.Drawing.Size(400, 20)
        Me.CheckBox_ReferenciaAutomatica.Text = "Referencia Inmobiliaria Automática de los Inmuebles"
        Me.Button_Guardar.Location = New System.Drawing.Point(190, 360)
        Me.Button_Guardar.Size = New System.Drawing.Size(190, 25)
        Me.Button_Guardar.Text = "Guardar Datos de la Inmobiliaria"
        Me.Button_Salir.Location = New System.Drawing.Point(400, 360)
        Me.Button_Salir.Size = New System.Drawing.Size(190, 25)
        Me.Button_Salir.Text = "Salir sin Guardar"
        '
        'Ficha_Inmobiliaria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 564)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Nombre, Me.TextBox_Nombre, Me.Label_CIF, Me.TextBox_CIF, Me.Label_Direccion, Me.TextBox_Direccion, Me.Label_Poblacion, Me.TextBox_Poblacion, Me.Label_Provincia, Me.TextBox_Provincia, Me.Label_CodigoPostal, Me.TextBox_CodigoPostal, Me.Label_Telefonos, Me.TextBox_Telefonos, Me.Label_Movil, Me.TextBox_Movil, Me.Label_Fax, Me.TextBox_Fax, Me.Label_Email, Me.TextBox_Email, Me.CheckBox_ReferenciaAutomatica, Me.Button_Guardar, Me.Button_Salir})
        Me.Name = "Ficha_Inmobiliaria"
        Me.Text = "Inmobiliaria"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Nombre As System.Windows.Forms.Label
    Friend WithEvents TextBox_Nombre As System.Windows.Forms.TextBox
    Friend WithEvents Label_CIF As System.Windows.Forms.Label
    Friend WithEvents TextBox_CIF As System.Windows.Forms.TextBox
    Friend WithEvents Label_Direccion As System.Windows.Forms.Label
    Friend WithEvents TextBox_Direccion As System.Windows.Forms.TextBox
    Friend WithEvents Label_Poblacion As System.Windows.Forms.Label
    Friend WithEvents TextBox_Poblacion As System.Windows.Forms.TextBox
    Friend WithEvents Label_Provincia As System.Windows.Forms.Label
    Friend WithEvents TextBox_Provincia As System.Windows.Forms.TextBox
    Friend WithEvents Label_CodigoPostal As System.Windows.Forms.Label
    Friend WithEvents TextBox_CodigoPostal As System.Windows.Forms.TextBox
    Friend WithEvents Label_Telefonos As System.Windows.Forms.Label
    Friend WithEvents TextBox_Telefonos As System.Windows.Forms.TextBox
    Friend WithEvents Label_Movil As System.Windows.Forms.Label
    Friend WithEvents TextBox_Movil As System.Windows.Forms.TextBox
    Friend WithEvents Label_Fax As System.Windows.Forms.Label
    Friend WithEvents TextBox_Fax As System.Windows.Forms.TextBox
    Friend WithEvents Label_Email As System.Windows.Forms.Label
    Friend WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_ReferenciaAutomatica As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Guardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Salir As DevExpress.XtraEditors.SimpleButton
End Class
