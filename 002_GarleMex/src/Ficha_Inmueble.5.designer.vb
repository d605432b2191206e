Partial Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ficha_Inmueble))
        Me.ListView1_Foto.UseCompatibleStateImageBehavior = False
        Me.ListView1_Foto.View = System.Windows.Forms.View.Details
        Me.ListView1_Foto.Visible = False
        Me.FechaOrden.Text = ""
        Me.FechaOrden.Width = 55
        Me.Documentos.Text = "Documentos"
        Me.Documentos.Width = 300
        Me.Fecha.Width = 100
        Me.ProgressBar_SubeFoto.Location = New System.Drawing.Point(11, 332)
        Me.ProgressBar_SubeFoto.Name = "ProgressBar_SubeFoto"
        Me.ProgressBar_SubeFoto.Size = New System.Drawing.Size(419, 10)
        Me.ProgressBar_SubeFoto.TabIndex = 138
        Me.SimpleButton_EliminaFoto.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_EliminaFoto.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_EliminaFoto.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_EliminaFoto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_EliminaFoto.Appearance.Options.UseBackColor = True
        Me.SimpleButton_EliminaFoto.Appearance.Options.UseForeColor = True
        Me.SimpleButton_EliminaFoto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton_EliminaFoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_EliminaFoto.Location = New System.Drawing.Point(298, 344)
        Me.SimpleButton_EliminaFoto.Name = "SimpleButton_EliminaFoto"
        Me.SimpleButton_EliminaFoto.Size = New System.Drawing.Size(132, 18)
        Me.SimpleButton_EliminaFoto.TabIndex = 137
        Me.SimpleButton_EliminaFoto.Text = "Eliminar Foto seleccionada"
        Me.SimpleButton_SubirFoto.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton_SubirFoto.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton_SubirFoto.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton_SubirFoto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton_SubirFoto.Appearance.Options.UseBackColor = True
        Me.SimpleButton_SubirFoto.Appearance.Options.UseForeColor = True
        Me.SimpleButton_SubirFoto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton_SubirFoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton_SubirFoto.Location = New System.Drawing.Point(148, 345)
        Me.SimpleButton_SubirFoto.Name = "SimpleButton_SubirFoto"
        Me.SimpleButton_SubirFoto.Size = New System.Drawing.Size(144, 18)
        Me.SimpleButton_SubirFoto.TabIndex = 136
        Me.SimpleButton_SubirFoto.Text = "Subir nuevas Fotos"
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(296, 214)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(152, 214)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(10, 214)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(296, 110)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(152, 110)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(10, 110)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(296, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(152, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(134, 101)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.Panel_Visitas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Visitas.Controls.Add(Me.GridControl_Lista_Visitas)
        Me.Panel_Visitas.Controls.Add(Me.SimpleButton10)
        Me.Panel_Visitas.Controls.Add(Me.SimpleButton11)
        Me.Panel_Visitas.Location = New System.Drawing.Point(861, 28)
        Me.Panel_Visitas.Name = "Panel_Visitas"
        Me.Panel_Visitas.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Visitas.TabIndex = 101
        Me.GridControl_Lista_Visitas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_Visitas.Location = New System.Drawing.Point(6, 37)
        Me.GridControl_Lista_Visitas.MainView = Me.GridView2
        Me.GridControl_Lista_Visitas.Name = "GridControl_Lista_Visitas"
        Me.GridControl_Lista_Visitas.Size = New System.Drawing.Size(569, 347)
        Me.GridControl_Lista_Visitas.TabIndex = 217
        Me.GridControl_Lista_Visitas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.Options.UseTextOptions = True
        Me.GridView2.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.ViewCaption.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GridView2.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.Honeydew
        Me.GridView2.Appearance.ViewCaption.BorderColor = System.Drawing.Color.DarkSeaGreen
        Me.GridView2.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.ViewCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView2.Appearance.ViewCaption.Options.UseBackColor = True
        Me.GridView2.Appearance.ViewCaption.Options.UseBorderColor = True
        Me.GridView2.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Situacion_Visita, Me.FechaPrevista, Me.FechaRealizada, Me.NombreCliente, Me.InteresadoSINO, Me.LeGustoSINO, Me.NumRegCli, Me.NumRegInm, Me.NumRegVis})
        Me.GridView2.CustomizationFormBounds = New System.Drawing.Rectangle(1045, 618, 216, 164)
        Me.GridView2.GridControl = Me.GridControl_Lista_Visitas
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowViewCaption = True
        Me.GridView2.PaintStyleName = "Flat"
        Me.GridView2.ViewCaption = "Visitas del Inmueble"
        Me.Situacion_Visita.Caption = "Situación Visita"
        Me.Situacion_Visita.FieldName = "Situacion_Visita"
        Me.Situacion_Visita.Name = "Situacion_Visita"
        Me.Situacion_Visita.Visible = True
        Me.Situacion_Visita.VisibleIndex = 0
        Me.FechaPrevista.Caption = "Fecha Prevista"
        Me.FechaPrevista.FieldName = "FechaPrevista"
        Me.FechaPrevista.Name = "FechaPrevista"
        Me.FechaPrevista.Visible = True
        Me.FechaPrevista.VisibleIndex = 1
        Me.FechaRealizada.Caption = "Fecha Realizada"
        Me.FechaRealizada.FieldName = "FechaRealizada"
        Me.FechaRealizada.Name = "FechaRealizada"
        Me.FechaRealizada.Visible = True
        Me.FechaRealizada.VisibleIndex = 2
        Me.NombreCliente.Caption = "Nombre y Apellidos Cliente"
        Me.NombreCliente.FieldName = "NombreCliente"
        Me.NombreCliente.Name = "NombreCliente"
        Me.NombreCliente.Visible = True
        Me.NombreCliente.VisibleIndex = 3
        Me.InteresadoSINO.Caption = "Interesado"
        Me.InteresadoSINO.FieldName = "InteresadoSINO"
        Me.InteresadoSINO.Name = "InteresadoSINO"
        Me.InteresadoSINO.Visible = True
        Me.InteresadoSINO.VisibleIndex = 4
        Me.LeGustoSINO.Caption = "Le  Gustó"
        Me.LeGustoSINO.FieldName = "LeGustoSINO"
        Me.LeGustoSINO.Name = "LeGustoSINO"
        Me.LeGustoSINO.Visible = True
        Me.LeGustoSINO.VisibleIndex = 5
        Me.NumRegCli.Caption = "NumRegCli"
        Me.NumRegCli.FieldName = "NumRegCli"
        Me.NumRegCli.Name = "NumRegCli"
        Me.NumRegInm.Caption = "NumRegInm"
        Me.NumRegInm.FieldName = "NumRegInm"
        Me.NumRegInm.Name = "NumRegInm"
        Me.NumRegVis.Caption = "NumRegVis"
        Me.NumRegVis.FieldName = "NumRegVis"
        Me.NumRegVis.Name = "NumRegVis"
        Me.NumRegVis.Visible = True
        Me.NumRegVis.VisibleIndex = 6
        Me.SimpleButton10.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton10.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton10.Appearance.Options.UseBackColor = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton10.Location = New System.Drawing.Point(142, 10)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(130, 18)
        Me.SimpleButton10.TabIndex = 118
        Me.SimpleButton10.Text = "Editar Visita"
        Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton11.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton11.Appearance.Options.UseBackColor = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton11.Location = New System.Drawing.Point(6, 10)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(130, 18)
        Me.SimpleButton11.TabIndex = 117
        Me.SimpleButton11.Text = "Nueva Visita"
        Me.Panel_Situacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Situacion.Controls.Add(Me.ComboBox_Zona)
        Me.Panel_Situacion.Controls.Add(Me.Button_Situacion_Refrescar_Mapa)
        Me.Panel_Situacion.Controls.Add(Me.WebBrowser1)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Letra)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Planta)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Portal)
        Me.Panel_Situacion.Controls.Add(Me.Label24)
        Me.Panel_Situacion.Controls.Add(Me.Label23)
        Me.Panel_Situacion.Controls.Add(Me.Label22)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Provincia)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Localidad)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Numero)
        Me.Panel_Situacion.Controls.Add(Me.Label21)
        Me.Panel_Situacion.Controls.Add(Me.Label20)
        Me.Panel_Situacion.Controls.Add(Me.Label19)
        Me.Panel_Situacion.Controls.Add(Me.Label18)
        Me.Panel_Situacion.Controls.Add(Me.TextBox_Situacion_Calle)
        Me.Panel_Situacion.Controls.Add(Me.Label17)
        Me.Panel_Situacion.Location = New System.Drawing.Point(866, 440)
        Me.Panel_Situacion.Name = "Panel_Situacion"
        Me.Panel_Situacion.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Situacion.TabIndex = 45
        Me.Panel_Situacion.Visible = False
        Me.ComboBox_Zona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zona.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Zona.FormattingEnabled = True
        Me.ComboBox_Zona.Location = New System.Drawing.Point(84, 99)
        Me.ComboBox_Zona.Name = "ComboBox_Zona"
        Me.ComboBox_Zona.Size = New System.Drawing.Size(248, 21)
        Me.ComboBox_Zona.TabIndex = 87
        Me.Button_Situacion_Refrescar_Mapa.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Situacion_Refrescar_Mapa.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Situacion_Refrescar_Mapa.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Situacion_Refrescar_Mapa.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Situacion_Refrescar_Mapa.Appearance.Options.UseBackColor = True
        Me.Button_Situacion_Refrescar_Mapa.Appearance.Options.UseForeColor = True
        Me.Button_Situacion_Refrescar_Mapa.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Button_Situacion_Refrescar_Mapa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Situacion_Refrescar_Mapa.Location = New System.Drawing.Point(384, 99)
        Me.Button_Situacion_Refrescar_Mapa.Name = "Button_Situacion_Refrescar_Mapa"
        Me.Button_Situacion_Refrescar_Mapa.Size = New System.Drawing.Size(155, 18)
        Me.Button_Situacion_Refrescar_Mapa.TabIndex = 86
        Me.Button_Situacion_Refrescar_Mapa.Text = "Ampliar mapa"
        Me.WebBrowser1.Location = New System.Drawing.Point(7, 125)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(566, 255)
        Me.WebBrowser1.TabIndex = 40
        Me.TextBox_Situacion_Letra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Letra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Letra.Location = New System.Drawing.Point(427, 28)
        Me.TextBox_Situacion_Letra.Name = "TextBox_Situacion_Letra"
        Me.TextBox_Situacion_Letra.Size = New System.Drawing.Size(39, 20)
        Me.TextBox_Situacion_Letra.TabIndex = 39
        Me.TextBox_Situacion_Letra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Situacion_Planta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Planta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Planta.Location = New System.Drawing.Point(311, 28)
        Me.TextBox_Situacion_Planta.Name = "TextBox_Situacion_Planta"
        Me.TextBox_Situacion_Planta.Size = New System.Drawing.Size(39, 20)
        Me.TextBox_Situacion_Planta.TabIndex = 38
        Me.TextBox_Situacion_Planta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Situacion_Portal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Portal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Portal.Location = New System.Drawing.Point(189, 28)
        Me.TextBox_Situacion_Portal.Name = "TextBox_Situacion_Portal"
        Me.TextBox_Situacion_Portal.Size = New System.Drawing.Size(39, 20)
        Me.TextBox_Situacion_Portal.TabIndex = 37
        Me.TextBox_Situacion_Portal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(383, 31)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 13)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Letra"
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(262, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Planta"
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(143, 31)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Portal"
        Me.TextBox_Situacion_Provincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Provincia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Provincia.Location = New System.Drawing.Point(84, 76)
        Me.TextBox_Situacion_Provincia.Name = "TextBox_Situacion_Provincia"
        Me.TextBox_Situacion_Provincia.Size = New System.Drawing.Size(169, 20)
        Me.TextBox_Situacion_Provincia.TabIndex = 32
        Me.TextBox_Situacion_Localidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Localidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Localidad.Location = New System.Drawing.Point(84, 52)
        Me.TextBox_Situacion_Localidad.Name = "TextBox_Situacion_Localidad"
        Me.TextBox_Situacion_Localidad.Size = New System.Drawing.Size(324, 20)
        Me.TextBox_Situacion_Localidad.TabIndex = 31
        Me.TextBox_Situacion_Numero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Numero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Numero.Location = New System.Drawing.Point(84, 28)
        Me.TextBox_Situacion_Numero.Name = "TextBox_Situacion_Numero"
        Me.TextBox_Situacion_Numero.Size = New System.Drawing.Size(39, 20)
        Me.TextBox_Situacion_Numero.TabIndex = 30
        Me.TextBox_Situacion_Numero.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(16, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Zona"
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(16, 79)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Provincia"
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(16, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Localidad"
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(16, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Número"
        Me.TextBox_Situacion_Calle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Situacion_Calle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Situacion_Calle.Location = New System.Drawing.Point(84, 5)
        Me.TextBox_Situacion_Calle.Name = "TextBox_Situacion_Calle"
        Me.TextBox_Situacion_Calle.Size = New System.Drawing.Size(468, 20)
        Me.TextBox_Situacion_Calle.TabIndex = 25
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(16, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Calle"
        Me.Panel_Propietarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Propietarios.Controls.Add(Me.SimpleButton1)
        Me.Panel_Propietarios.Controls.Add(Me.Button_Quitar_Propietario)
        Me.Panel_Propietarios.Controls.Add(Me.Button_EditarPropietario)
        Me.Panel_Propietarios.Controls.Add(Me.ListView_ListaPropietarios)
        Me.Panel_Propietarios.Location = New System.Drawing.Point(916, 423)
        Me.Panel_Propietarios.Name = "Panel_Propietarios"
        Me.Panel_Propietarios.Size = New System.Drawing.Size(580, 389)
        Me.Panel_Propietarios.TabIndex = 49
        Me.Panel_Propietarios.Visible = False
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.Location = New System.Drawing.Point(17, 5)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(170, 18)
        Me.SimpleButton1.TabIndex = 90
        Me.SimpleButton1.Text = "Añadir Propietario"
        Me.Button_Quitar_Propietario.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Quitar_Propietario.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Quitar_Propietario.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Quitar_Propietario.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Quitar_Propietario.Appearance.Options.UseBackColor = True
        Me.Button_Quitar_Propietario.Appearance.Options.UseForeColor = True
        Me.Button_Quitar_Propietario.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Button_Quitar_Propietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Quitar_Propietario.Enabled = False
        Me.Button_Quitar_Propietario.Location = New System.Drawing.Point(383, 5)
        Me.Button_Quitar_Propietario.Name = "Button_Quitar_Propietario"
        Me.Button_Quitar_Propietario.Size = New System.Drawing.Size(170, 18)
        Me.Button_Quitar_Propietario.TabIndex = 89
        Me.Button_Quitar_Propietario.Text = "Quitar Propietario"
        Me.Button_EditarPropietario.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_EditarPropietario.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_EditarPropietario.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_EditarPropietario.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_EditarPropietario.Appearance.Options.UseBackColor = True
        Me.Button_EditarPropietario.Appearance.Options.UseForeColor = True
        Me.Button_EditarPropietario.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Button_EditarPropietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EditarPropietario.Enabled = False
        Me.Button_EditarPropietario.Location = New System.Drawing.Point(200, 5)
        Me.Button_EditarPropietario.Name = "Button_EditarPropietario"
        Me.Button_EditarPropietario.Size = New System.Drawing.Size(170, 18)
        Me.Button_EditarPropietario.TabIndex = 86
        Me.Button_EditarPropietario.Text = "Editar Propietario"
        Me.ListView_ListaPropietarios.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Propietario, Me.NIF, Me.NumReg})
        Me.ListView_ListaPropietarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView_ListaPropietarios.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView_ListaPropietarios.FullRowSelect = True
        Me.ListView_ListaPropietarios.GridLines = True
        Me.ListView_ListaPropietarios.HideSelection = False
        Me.ListView_ListaPropietarios.Location = New System.Drawing.Point(17, 28)
        Me.ListView_ListaPropietarios.Name = "ListView_ListaPropietarios"
        Me.ListView_ListaPropietarios.Size = New System.Drawing.Size(536, 352)
        Me.ListView_ListaPropietarios.TabIndex = 0
        Me.ListView_ListaPropietarios.UseCompatibleStateImageBehavior = False
        Me.ListView_ListaPropietarios.View = System.Windows.Forms.View.Details
        Me.Propietario.Text = "Propietarios"
        Me.Propietario.Width = 360
        Me.NIF.Text = "N.I.F. / C.I.F."
        Me.NIF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NIF.Width = 150
        Me.NumReg.Text = "Num"
        Me.NumReg.Width = 0
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(343, 1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(91, 75)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 56
        Me.PictureBox15.TabStop = False
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Picture_AVISO)
        Me.Panel1.Controls.Add(Me.TextBox_ReferenciaAutomatica)
        Me.Panel1.Controls.Add(Me.TextBox_ReferenciaInmobiliaria)
        Me.Panel1.Controls.Add(Me.CheckEdit1)
        Me.Panel1.Controls.Add(Me.SimpleButton12)
        Me.Panel1.Controls.Add(Me.PictureBox20)
        Me.Panel1.Controls.Add(Me.TextBox_ImporteComunidad)
        Me.Panel1.Controls.Add(Me.TextBox_ImporteVenta)
        Me.Panel1.Controls.Add(Me.TextBox_ImporteAlquiler)
        Me.Panel1.Controls.Add(Me.Button_Interesados)
        Me.Panel1.Controls.Add(Me.TextBox_ReferenciaCatastral)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button_Videos)
        Me.Panel1.Controls.Add(Me.Button_BorrarInmueble)
        Me.Panel1.Controls.Add(Me.Button_GuardarInmueble)
        Me.Panel1.Controls.Add(Me.Button_CerrarInmueble)
        Me.Panel1.Controls.Add(Me.PictureBox_Estado)
        Me.Panel1.Controls.Add(Me.ComboBox_situacion_Inmueble)
        Me.Panel1.Controls.Add(Me.Date_FechaAlta)
        Me.Panel1.Controls.Add(Me.TextBox_TituloExplicacionPublicidad)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextBox_ExplicacionPublicidad)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button_Documentos)
        Me.Panel1.Controls.Add(Me.Button_Propietarios)
        Me.Panel1.Controls.Add(Me.Button_Venta)
        Me.Panel1.Controls.Add(Me.Button_Alquiler)
        Me.Panel1.Controls.Add(Me.Button_Instalaciones)
        Me.Panel1.Controls.Add(Me.Button_Situacion)
        Me.Panel1.Controls.Add(Me.Button_Caracteresticas)
        Me.Panel1.Controls.Add(Me.Button_Fotos)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Combo_TipoInmueble)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.L_ReferenciaInmobiliaria)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(12, 82)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(781, 630)
        Me.Panel1.TabIndex = 11
        Me.TextBox_ReferenciaAutomatica.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_ReferenciaAutomatica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ReferenciaAutomatica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ReferenciaAutomatica.Location = New System.Drawing.Point(171, 37)
        Me.TextBox_ReferenciaAutomatica.Name = "TextBox_ReferenciaAutomatica"
        Me.TextBox_ReferenciaAutomatica.ReadOnly = True
        Me.TextBox_ReferenciaAutomatica.Size = New System.Drawing.Size(193, 20)
        Me.TextBox_ReferenciaAutomatica.TabIndex = 57
        Me.TextBox_ReferenciaAutomatica.Visible = False
        Me.TextBox_ReferenciaInmobiliaria.BackColor = System.Drawing.Color.White
        Me.TextBox_ReferenciaInmobiliaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ReferenciaInmobiliaria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ReferenciaInmobiliaria.Location = New System.Drawing.Point(171, 37)
        Me.TextBox_ReferenciaInmobiliaria.Name = "TextBox_ReferenciaInmobiliaria"
        Me.TextBox_ReferenciaInmobiliaria.Size = New System.Drawing.Size(193, 20)
        Me.TextBox_ReferenciaInmobiliaria.TabIndex = 16
        Me.CheckEdit1.Location = New System.Drawing.Point(365, 38)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Ref. Automática"
        Me.CheckEdit1.Size = New System.Drawing.Size(117, 19)
        Me.CheckEdit1.TabIndex = 206
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton12.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton12.Location = New System.Drawing.Point(649, 3)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(108, 23)
        Me.SimpleButton12.TabIndex = 205
        Me.SimpleButton12.Text = "Nueva Visita"
        Me.TextBox_ImporteComunidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ImporteComunidad.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_ImporteComunidad.Location = New System.Drawing.Point(657, 106)
        Me.TextBox_ImporteComunidad.Name = "TextBox_ImporteComunidad"
        Me.TextBox_ImporteComunidad.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_ImporteComunidad.TabIndex = 64
        Me.TextBox_ImporteComunidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_ImporteVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ImporteVenta.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_ImporteVenta.Location = New System.Drawing.Point(171, 106)
        Me.TextBox_ImporteVenta.Name = "TextBox_ImporteVenta"
        Me.TextBox_ImporteVenta.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_ImporteVenta.TabIndex = 63
        Me.TextBox_ImporteVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_ImporteAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ImporteAlquiler.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_ImporteAlquiler.Location = New System.Drawing.Point(396, 106)
        Me.TextBox_ImporteAlquiler.Name = "TextBox_ImporteAlquiler"
        Me.TextBox_ImporteAlquiler.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_ImporteAlquiler.TabIndex = 62
        Me.TextBox_ImporteAlquiler.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button_Interesados.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Interesados.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Interesados.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Interesados.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Interesados.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Interesados.Appearance.Options.UseBackColor = True
        Me.Button_Interesados.Appearance.Options.UseFont = True
        Me.Button_Interesados.Appearance.Options.UseForeColor = True
        Me.Button_Interesados.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.Button_Interesados.Image = My.Resources.Resources.Visitas2
        Me.Button_Interesados.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Interesados.Location = New System.Drawing.Point(18, 582)
        Me.Button_Interesados.Name = "Button_Interesados"
        Me.Button_Interesados.Size = New System.Drawing.Size(158, 38)
        Me.Button_Interesados.TabIndex = 58
        Me.Button_Interesados.Text = "Visitas"
        Me.TextBox_ReferenciaCatastral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ReferenciaCatastral.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ReferenciaCatastral.Location = New System.Drawing.Point(171, 84)
        Me.TextBox_ReferenciaCatastral.MaxLength = 50
        Me.TextBox_ReferenciaCatastral.Name = "TextBox_ReferenciaCatastral"
        Me.TextBox_ReferenciaCatastral.Size = New System.Drawing.Size(359, 20)
        Me.TextBox_ReferenciaCatastral.TabIndex = 57
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(29, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 13)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Referencia Catastral :"
        Me.Button_Videos.Appearance.BackColor = System.Drawing.Color.White
        Me.Button_Videos.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.Button_Videos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Videos.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Button_Videos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Videos.Appearance.Options.UseBackColor = True
        Me.Button_Videos.Appearance.Options.UseFont = True
        Me.Button_Videos.Appearance.Options.UseForeColor = True
        Me.Button_Videos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.Button_Videos.Image = CType(resources.GetObject("Button_Videos.Image"), System.Drawing.Image)
        Me.Button_Videos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Videos.Location = New System.Drawing.Point(18, 543)
        Me.Button_Videos.Name = "Button_Videos"
        Me.Button_Videos.Size = New System.Drawing.Size(158, 38)
        Me.Button_Videos.TabIndex = 54
        Me.Button_Videos.Text = "Videos"
        Me.Button_BorrarInmueble.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_BorrarInmueble.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_BorrarInmueble.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_BorrarInmueble.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_BorrarInmueble.Appearance.Options.UseBackColor = True
        Me.Button_BorrarInmueble.Appearance.Options.UseForeColor = True
        Me.Button_BorrarInmueble.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Button_BorrarInmueble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BorrarInmueble.Location = New System.Drawing.Point(479, 5)
        Me.Button_BorrarInmueble.Name = "Button_BorrarInmueble"
        Me.Button_BorrarInmueble.Size = New System.Drawing.Size(108, 18)
    End Sub

End Class
