Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Inmueble))
        Me.TextBox_Venta_Hipoteca.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Venta_EfectosImporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_EfectosImporte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_EfectosImporte.Location = New System.Drawing.Point(408, 121)
        Me.TextBox_Venta_EfectosImporte.Name = "TextBox_Venta_EfectosImporte"
        Me.TextBox_Venta_EfectosImporte.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_EfectosImporte.TabIndex = 115
        Me.TextBox_Venta_EfectosImporte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Venta_ImporteAlContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_ImporteAlContrato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_ImporteAlContrato.Location = New System.Drawing.Point(408, 63)
        Me.TextBox_Venta_ImporteAlContrato.Name = "TextBox_Venta_ImporteAlContrato"
        Me.TextBox_Venta_ImporteAlContrato.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_ImporteAlContrato.TabIndex = 105
        Me.TextBox_Venta_ImporteAlContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Venta_Reserva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_Reserva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_Reserva.Location = New System.Drawing.Point(408, 15)
        Me.TextBox_Venta_Reserva.Name = "TextBox_Venta_Reserva"
        Me.TextBox_Venta_Reserva.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_Reserva.TabIndex = 100
        Me.TextBox_Venta_Reserva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PictureBox17.BackColor = System.Drawing.Color.Blue
        Me.PictureBox17.Location = New System.Drawing.Point(477, 24)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(2, 230)
        Me.PictureBox17.TabIndex = 121
        Me.PictureBox17.TabStop = False
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(339, 152)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(58, 13)
        Me.Label48.TabIndex = 119
        Me.Label48.Text = "Hipoteca"
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(353, 124)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 118
        Me.Label43.Text = "Importe"
        Me.PictureBox13.BackColor = System.Drawing.Color.Red
        Me.PictureBox13.Location = New System.Drawing.Point(450, 107)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(2, 29)
        Me.PictureBox13.TabIndex = 117
        Me.PictureBox13.TabStop = False
        Me.PictureBox14.BackColor = System.Drawing.Color.Red
        Me.PictureBox14.Location = New System.Drawing.Point(312, 105)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(140, 2)
        Me.PictureBox14.TabIndex = 116
        Me.PictureBox14.TabStop = False
        Me.TextBox_Venta_CuotasEfectos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_CuotasEfectos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_CuotasEfectos.Location = New System.Drawing.Point(213, 96)
        Me.TextBox_Venta_CuotasEfectos.Name = "TextBox_Venta_CuotasEfectos"
        Me.TextBox_Venta_CuotasEfectos.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Venta_CuotasEfectos.TabIndex = 114
        Me.TextBox_Venta_CuotasEfectos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Date_Venta_EfectosAL.EditValue = Nothing
        Me.Date_Venta_EfectosAL.Location = New System.Drawing.Point(203, 121)
        Me.Date_Venta_EfectosAL.Name = "Date_Venta_EfectosAL"
        Me.Date_Venta_EfectosAL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Venta_EfectosAL.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Venta_EfectosAL.Properties.Appearance.Options.UseFont = True
        Me.Date_Venta_EfectosAL.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Venta_EfectosAL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Venta_EfectosAL.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Venta_EfectosAL.Size = New System.Drawing.Size(98, 20)
        Me.Date_Venta_EfectosAL.TabIndex = 113
        Me.Date_Venta_EfectosDEL.EditValue = Nothing
        Me.Date_Venta_EfectosDEL.Location = New System.Drawing.Point(77, 121)
        Me.Date_Venta_EfectosDEL.Name = "Date_Venta_EfectosDEL"
        Me.Date_Venta_EfectosDEL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Venta_EfectosDEL.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Venta_EfectosDEL.Properties.Appearance.Options.UseFont = True
        Me.Date_Venta_EfectosDEL.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Venta_EfectosDEL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Venta_EfectosDEL.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Venta_EfectosDEL.Size = New System.Drawing.Size(98, 20)
        Me.Date_Venta_EfectosDEL.TabIndex = 112
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(49, 124)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(148, 13)
        Me.Label44.TabIndex = 111
        Me.Label44.Text = "Del                            al"
        Me.TextBox_Venta_Efectos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_Efectos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_Efectos.Location = New System.Drawing.Point(96, 96)
        Me.TextBox_Venta_Efectos.Name = "TextBox_Venta_Efectos"
        Me.TextBox_Venta_Efectos.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_Efectos.TabIndex = 110
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(20, 98)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(286, 13)
        Me.Label45.TabIndex = 109
        Me.Label45.Text = "Efectos                                  x              cuotas"
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(353, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 13)
        Me.Label42.TabIndex = 108
        Me.Label42.Text = "Importe"
        Me.PictureBox12.BackColor = System.Drawing.Color.Red
        Me.PictureBox12.Location = New System.Drawing.Point(450, 49)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(2, 29)
        Me.PictureBox12.TabIndex = 107
        Me.PictureBox12.TabStop = False
        Me.PictureBox11.BackColor = System.Drawing.Color.Red
        Me.PictureBox11.Location = New System.Drawing.Point(312, 47)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(140, 2)
        Me.PictureBox11.TabIndex = 106
        Me.PictureBox11.TabStop = False
        Me.TextBox_Venta_CuotasAlContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_CuotasAlContrato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_CuotasAlContrato.Location = New System.Drawing.Point(213, 38)
        Me.TextBox_Venta_CuotasAlContrato.Name = "TextBox_Venta_CuotasAlContrato"
        Me.TextBox_Venta_CuotasAlContrato.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Venta_CuotasAlContrato.TabIndex = 104
        Me.TextBox_Venta_CuotasAlContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Date_Venta_AlContratoAL.EditValue = Nothing
        Me.Date_Venta_AlContratoAL.Location = New System.Drawing.Point(203, 63)
        Me.Date_Venta_AlContratoAL.Name = "Date_Venta_AlContratoAL"
        Me.Date_Venta_AlContratoAL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Venta_AlContratoAL.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Venta_AlContratoAL.Properties.Appearance.Options.UseFont = True
        Me.Date_Venta_AlContratoAL.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Venta_AlContratoAL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Venta_AlContratoAL.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Venta_AlContratoAL.Size = New System.Drawing.Size(98, 20)
        Me.Date_Venta_AlContratoAL.TabIndex = 103
        Me.Date_Venta_AlContratoDEL.EditValue = Nothing
        Me.Date_Venta_AlContratoDEL.Location = New System.Drawing.Point(77, 63)
        Me.Date_Venta_AlContratoDEL.Name = "Date_Venta_AlContratoDEL"
        Me.Date_Venta_AlContratoDEL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Venta_AlContratoDEL.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Venta_AlContratoDEL.Properties.Appearance.Options.UseFont = True
        Me.Date_Venta_AlContratoDEL.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Venta_AlContratoDEL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Venta_AlContratoDEL.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Venta_AlContratoDEL.Size = New System.Drawing.Size(98, 20)
        Me.Date_Venta_AlContratoDEL.TabIndex = 102
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(49, 66)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(148, 13)
        Me.Label41.TabIndex = 101
        Me.Label41.Text = "Del                            al"
        Me.TextBox_Venta_AlContrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Venta_AlContrato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Venta_AlContrato.Location = New System.Drawing.Point(96, 38)
        Me.TextBox_Venta_AlContrato.Name = "TextBox_Venta_AlContrato"
        Me.TextBox_Venta_AlContrato.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Venta_AlContrato.TabIndex = 99
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(20, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(286, 13)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "Al Contrato                             x              cuotas"
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(348, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(54, 13)
        Me.Label39.TabIndex = 97
        Me.Label39.Text = "Reserva"
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button_NuevoComprador)
        Me.TabPage2.Controls.Add(Me.SimpleButton5)
        Me.TabPage2.Controls.Add(Me.ListView_Lista_Compradores)
        Me.TabPage2.Controls.Add(Me.Button_establecerIntervinientesVenta)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(547, 274)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Compradores"
        Me.Button_NuevoComprador.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_NuevoComprador.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_NuevoComprador.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_NuevoComprador.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_NuevoComprador.Appearance.Options.UseBackColor = True
        Me.Button_NuevoComprador.Appearance.Options.UseForeColor = True
        Me.Button_NuevoComprador.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_NuevoComprador.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_NuevoComprador.Location = New System.Drawing.Point(190, 12)
        Me.Button_NuevoComprador.Name = "Button_NuevoComprador"
        Me.Button_NuevoComprador.Size = New System.Drawing.Size(168, 18)
        Me.Button_NuevoComprador.TabIndex = 117
        Me.Button_NuevoComprador.Text = "Nuevo Comprador"
        Me.SimpleButton5.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton5.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton5.Appearance.Options.UseBackColor = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton5.Location = New System.Drawing.Point(7, 12)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(168, 18)
        Me.SimpleButton5.TabIndex = 116
        Me.SimpleButton5.Text = "Borrar Comprador"
        Me.ListView_Lista_Compradores.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.nombre, Me.Referencia})
        Me.ListView_Lista_Compradores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView_Lista_Compradores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView_Lista_Compradores.GridLines = True
        Me.ListView_Lista_Compradores.Location = New System.Drawing.Point(7, 36)
        Me.ListView_Lista_Compradores.MultiSelect = False
        Me.ListView_Lista_Compradores.Name = "ListView_Lista_Compradores"
        Me.ListView_Lista_Compradores.Size = New System.Drawing.Size(534, 232)
        Me.ListView_Lista_Compradores.TabIndex = 115
        Me.ListView_Lista_Compradores.UseCompatibleStateImageBehavior = False
        Me.ListView_Lista_Compradores.View = System.Windows.Forms.View.Details
        Me.nombre.Text = "Nombre y Apellidos"
        Me.nombre.Width = 500
        Me.Referencia.Width = 0
        Me.Button_establecerIntervinientesVenta.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_establecerIntervinientesVenta.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_establecerIntervinientesVenta.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_establecerIntervinientesVenta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_establecerIntervinientesVenta.Appearance.Options.UseBackColor = True
        Me.Button_establecerIntervinientesVenta.Appearance.Options.UseForeColor = True
        Me.Button_establecerIntervinientesVenta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_establecerIntervinientesVenta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_establecerIntervinientesVenta.Location = New System.Drawing.Point(373, 12)
        Me.Button_establecerIntervinientesVenta.Name = "Button_establecerIntervinientesVenta"
        Me.Button_establecerIntervinientesVenta.Size = New System.Drawing.Size(168, 18)
        Me.Button_establecerIntervinientesVenta.TabIndex = 97
        Me.Button_establecerIntervinientesVenta.Text = "Establecer compradores"
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Controls.Add(Me.TextBox_PorcenComisionVenta)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.TextBox_ComisionVenta)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(547, 274)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Comision"
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(194, 21)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(16, 13)
        Me.Label55.TabIndex = 61
        Me.Label55.Text = "%"
        Me.TextBox_PorcenComisionVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PorcenComisionVenta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_PorcenComisionVenta.Location = New System.Drawing.Point(137, 18)
        Me.TextBox_PorcenComisionVenta.Name = "TextBox_PorcenComisionVenta"
        Me.TextBox_PorcenComisionVenta.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_PorcenComisionVenta.TabIndex = 60
        Me.TextBox_PorcenComisionVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(20, 21)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(115, 13)
        Me.Label54.TabIndex = 59
        Me.Label54.Text = "% Comisión Venta :"
        Me.TextBox_ComisionVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ComisionVenta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ComisionVenta.Location = New System.Drawing.Point(395, 18)
        Me.TextBox_ComisionVenta.Name = "TextBox_ComisionVenta"
        Me.TextBox_ComisionVenta.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_ComisionVenta.TabIndex = 58
        Me.TextBox_ComisionVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(287, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(102, 13)
        Me.Label53.TabIndex = 57
        Me.Label53.Text = "Comisión Venta :"
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.ComboBox_PropietariosVent)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.SimpleButton13)
        Me.TabPage7.Controls.Add(Me.ListView_ModelosDocumentosInmobiliaria)
        Me.TabPage7.Controls.Add(Me.ComboBox_Compradores)
        Me.TabPage7.Controls.Add(Me.Label29)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(547, 274)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Plantillas"
        Me.ComboBox_PropietariosVent.Location = New System.Drawing.Point(104, 35)
        Me.ComboBox_PropietariosVent.Name = "ComboBox_PropietariosVent"
        Me.ComboBox_PropietariosVent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_PropietariosVent.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_PropietariosVent.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_PropietariosVent.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBox_PropietariosVent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_PropietariosVent.Size = New System.Drawing.Size(416, 20)
        Me.ComboBox_PropietariosVent.TabIndex = 156
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(18, 38)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 13)
        Me.Label37.TabIndex = 155
        Me.Label37.Text = "Propietario :"
        Me.SimpleButton13.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton13.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton13.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton13.Appearance.Options.UseBackColor = True
        Me.SimpleButton13.Appearance.Options.UseForeColor = True
        Me.SimpleButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton13.Location = New System.Drawing.Point(18, 248)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(502, 18)
        Me.SimpleButton13.TabIndex = 154
        Me.SimpleButton13.Text = "Abrir Plantilla seleccionada"
        Me.ListView_ModelosDocumentosInmobiliaria.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView_ModelosDocumentosInmobiliaria.ForeColor = System.Drawing.Color.Green
        Me.ListView_ModelosDocumentosInmobiliaria.FullRowSelect = True
        Me.ListView_ModelosDocumentosInmobiliaria.GridLines = True
        Me.ListView_ModelosDocumentosInmobiliaria.LargeImageList = Me.ImageList2
        Me.ListView_ModelosDocumentosInmobiliaria.Location = New System.Drawing.Point(18, 61)
        Me.ListView_ModelosDocumentosInmobiliaria.MultiSelect = False
        Me.ListView_ModelosDocumentosInmobiliaria.Name = "ListView_ModelosDocumentosInmobiliaria"
        Me.ListView_ModelosDocumentosInmobiliaria.Size = New System.Drawing.Size(502, 182)
        Me.ListView_ModelosDocumentosInmobiliaria.SmallImageList = Me.ImageList2
        Me.ListView_ModelosDocumentosInmobiliaria.TabIndex = 62
        Me.ListView_ModelosDocumentosInmobiliaria.UseCompatibleStateImageBehavior = False
        Me.ListView_ModelosDocumentosInmobiliaria.View = System.Windows.Forms.View.Details
        Me.ColumnHeader11.Text = ""
        Me.ColumnHeader11.Width = 50
        Me.ColumnHeader12.Text = "                                      Plantillas"
        Me.ColumnHeader12.Width = 420
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "BMP_50.jpg")
        Me.ImageList2.Images.SetKeyName(1, "RTF_50.jpg")
        Me.ImageList2.Images.SetKeyName(2, "JPG_50.jpg")
        Me.ImageList2.Images.SetKeyName(3, "OTH_50.jpg")
        Me.ImageList2.Images.SetKeyName(4, "PDF_50.jpg")
        Me.ImageList2.Images.SetKeyName(5, "RTF_50.jpg")
        Me.ImageList2.Images.SetKeyName(6, "TXT_50.jpg")
        Me.ImageList2.Images.SetKeyName(7, "DOC_50.jpg")
        Me.ImageList2.Images.SetKeyName(8, "DOCX_50.jpg")
        Me.ImageList2.Images.SetKeyName(9, "AVI.jpg")
        Me.ImageList2.Images.SetKeyName(10, "DVD.jpg")
        Me.ImageList2.Images.SetKeyName(11, "MKV.jpg")
        Me.ImageList2.Images.SetKeyName(12, "MOV.jpg")
        Me.ImageList2.Images.SetKeyName(13, "MP4.jpg")
        Me.ImageList2.Images.SetKeyName(14, "WMV.jpg")
        Me.ComboBox_Compradores.Location = New System.Drawing.Point(104, 9)
        Me.ComboBox_Compradores.Name = "ComboBox_Compradores"
        Me.ComboBox_Compradores.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Compradores.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_Compradores.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_Compradores.Properties.Appearance.Options.UseForeColor = True
        Me.ComboBox_Compradores.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_Compradores.Size = New System.Drawing.Size(416, 20)
        Me.ComboBox_Compradores.TabIndex = 61
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(18, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 13)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "Comprador :"
        Me.ButtonRealizarVenta.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonRealizarVenta.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.ButtonRealizarVenta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonRealizarVenta.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ButtonRealizarVenta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ButtonRealizarVenta.Appearance.Options.UseBackColor = True
        Me.ButtonRealizarVenta.Appearance.Options.UseFont = True
        Me.ButtonRealizarVenta.Appearance.Options.UseForeColor = True
        Me.ButtonRealizarVenta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ButtonRealizarVenta.Image = CType(resources.GetObject("ButtonRealizarVenta.Image"), System.Drawing.Image)
        Me.ButtonRealizarVenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonRealizarVenta.Location = New System.Drawing.Point(193, 4)
        Me.ButtonRealizarVenta.Name = "ButtonRealizarVenta"
        Me.ButtonRealizarVenta.Size = New System.Drawing.Size(178, 46)
        Me.ButtonRealizarVenta.TabIndex = 98
        Me.ButtonRealizarVenta.Text = "Realizar Venta"
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(309, 59)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(138, 13)
        Me.Label50.TabIndex = 91
        Me.Label50.Text = "Importe Venta (sin IVA)"
        Me.Date_Venta_FechaVenta.EditValue = Nothing
        Me.Date_Venta_FechaVenta.Location = New System.Drawing.Point(112, 58)
        Me.Date_Venta_FechaVenta.Name = "Date_Venta_FechaVenta"
        Me.Date_Venta_FechaVenta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Date_Venta_FechaVenta.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Date_Venta_FechaVenta.Properties.Appearance.Options.UseFont = True
        Me.Date_Venta_FechaVenta.Properties.Appearance.Options.UseForeColor = True
        Me.Date_Venta_FechaVenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_Venta_FechaVenta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Date_Venta_FechaVenta.Size = New System.Drawing.Size(98, 20)
        Me.Date_Venta_FechaVenta.TabIndex = 47
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(9, 61)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(97, 13)
        Me.Label38.TabIndex = 46
        Me.Label38.Text = "Fecha de Venta"
        Me.Panel_Alquiler.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Alquiler.Controls.Add(Me.Button_Reservar_Alquiler)
        Me.Panel_Alquiler.Controls.Add(Me.Button_Deshacer_Alquiler)
        Me.Panel_Alquiler.Controls.Add(Me.Button_Realizar_Alquiler)
        Me.Panel_Alquiler.Controls.Add(Me.TabAlquiler)
        Me.Panel_Alquiler.Location = New System.Drawing.Point(905, 12)
        Me.Panel_Alquiler.Name = "Panel_Alquiler"
        Me.Panel_Alquiler.Size = New System.Drawing.Size(573, 389)
        Me.Panel_Alquiler.TabIndex = 47
        Me.Panel_Alquiler.Visible = False
        Me.Button_Reservar_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Reservar_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Reservar_Alquiler.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Reservar_Alquiler.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Reservar_Alquiler.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Reservar_Alquiler.Appearance.Options.UseBackColor = True
        Me.Button_Reservar_Alquiler.Appearance.Options.UseFont = True
        Me.Button_Reservar_Alquiler.Appearance.Options.UseForeColor = True
        Me.Button_Reservar_Alquiler.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Reservar_Alquiler.Image = CType(resources.GetObject("Button_Reservar_Alquiler.Image"), System.Drawing.Image)
        Me.Button_Reservar_Alquiler.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Reservar_Alquiler.Location = New System.Drawing.Point(13, 6)
        Me.Button_Reservar_Alquiler.Name = "Button_Reservar_Alquiler"
        Me.Button_Reservar_Alquiler.Size = New System.Drawing.Size(178, 46)
        Me.Button_Reservar_Alquiler.TabIndex = 54
        Me.Button_Reservar_Alquiler.Text = "Reservar Alquiler"
        Me.Button_Deshacer_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Deshacer_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Deshacer_Alquiler.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Deshacer_Alquiler.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Deshacer_Alquiler.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Deshacer_Alquiler.Appearance.Options.UseBackColor = True
        Me.Button_Deshacer_Alquiler.Appearance.Options.UseFont = True
        Me.Button_Deshacer_Alquiler.Appearance.Options.UseForeColor = True
        Me.Button_Deshacer_Alquiler.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Deshacer_Alquiler.Image = CType(resources.GetObject("Button_Deshacer_Alquiler.Image"), System.Drawing.Image)
        Me.Button_Deshacer_Alquiler.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Deshacer_Alquiler.Location = New System.Drawing.Point(381, 6)
        Me.Button_Deshacer_Alquiler.Name = "Button_Deshacer_Alquiler"
        Me.Button_Deshacer_Alquiler.Size = New System.Drawing.Size(178, 46)
        Me.Button_Deshacer_Alquiler.TabIndex = 53
        Me.Button_Deshacer_Alquiler.Text = "Deshacer Alquiler"
        Me.Button_Realizar_Alquiler.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Realizar_Alquiler.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Realizar_Alquiler.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Realizar_Alquiler.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Realizar_Alquiler.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Realizar_Alquiler.Appearance.Options.UseBackColor = True
        Me.Button_Realizar_Alquiler.Appearance.Options.UseFont = True
        Me.Button_Realizar_Alquiler.Appearance.Options.UseForeColor = True
        Me.Button_Realizar_Alquiler.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Button_Realizar_Alquiler.Image = CType(resources.GetObject("Button_Realizar_Alquiler.Image"), System.Drawing.Image)
        Me.Button_Realizar_Alquiler.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Realizar_Alquiler.Location = New System.Drawing.Point(197, 6)
        Me.Button_Realizar_Alquiler.Name = "Button_Realizar_Alquiler"
        Me.Button_Realizar_Alquiler.Size = New System.Drawing.Size(178, 46)
        Me.Button_Realizar_Alquiler.TabIndex = 52
        Me.Button_Realizar_Alquiler.Text = "Realizar Alquiler"
        Me.TabAlquiler.Controls.Add(Me.TabPage3)
        Me.TabAlquiler.Controls.Add(Me.TabPage4)
        Me.TabAlquiler.Controls.Add(Me.TabPage6)
        Me.TabAlquiler.Controls.Add(Me.TabPage8)
        Me.TabAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabAlquiler.Location = New System.Drawing.Point(10, 58)
        Me.TabAlquiler.Name = "TabAlquiler"
        Me.TabAlquiler.SelectedIndex = 0
        Me.TabAlquiler.Size = New System.Drawing.Size(554, 322)
        Me.TabAlquiler.TabIndex = 51
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.TextBox_Alquiler_TotalRecibo)
        Me.TabPage3.Controls.Add(Me.TextBox_ReservaAlquiler)
        Me.TabPage3.Controls.Add(Me.PictureBox19)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Date_Alquiler_FechaAL)
        Me.TabPage3.Controls.Add(Me.Date_Alquiler_FechaDEL)
        Me.TabPage3.Controls.Add(Me.Date_Alquiler_FechaContrato)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.TextBox_Alquiler_InterComunidad)
        Me.TabPage3.Controls.Add(Me.ComboBox_Alquiler_FormaCobro)
        Me.TabPage3.Controls.Add(Me.ComboBox_Alquiler_FormaPago)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.PictureBox10)
        Me.TabPage3.Controls.Add(Me.TextBox_Alquiler_Comunidad)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.TextBox_Alquiler_ImporteNeto)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(546, 296)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Datos de Alquiler"
        Me.TextBox_Alquiler_TotalRecibo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Alquiler_TotalRecibo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Alquiler_TotalRecibo.Location = New System.Drawing.Point(414, 185)
        Me.TextBox_Alquiler_TotalRecibo.Name = "TextBox_Alquiler_TotalRecibo"
        Me.TextBox_Alquiler_TotalRecibo.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_Alquiler_TotalRecibo.TabIndex = 59
        Me.TextBox_Alquiler_TotalRecibo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_ReservaAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ReservaAlquiler.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ReservaAlquiler.Location = New System.Drawing.Point(414, 17)
        Me.TextBox_ReservaAlquiler.Name = "TextBox_ReservaAlquiler"
        Me.TextBox_ReservaAlquiler.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_ReservaAlquiler.TabIndex = 102
        Me.TextBox_ReservaAlquiler.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PictureBox19.BackColor = System.Drawing.Color.Blue
        Me.PictureBox19.Location = New System.Drawing.Point(464, 31)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(2, 160)
        Me.PictureBox19.TabIndex = 122
        Me.PictureBox19.TabStop = False
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(364, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Fianza"
        Me.Date_Alquiler_FechaAL.EditValue = Nothing
        Me.Date_Alquiler_FechaAL.Location = New System.Drawing.Point(302, 54)
    End Sub

End Class
