<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Establecer_Clientes_Interesados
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Establecer_Clientes_Interesados))
        Me.Label1_Numero_Clientes = New System.Windows.Forms.Label
        Me.Label_Registros_Encontrados = New System.Windows.Forms.Label
        Me.Button_Cancelar = New DevExpress.XtraEditors.SimpleButton
        Me.Button_Aceptar = New DevExpress.XtraEditors.SimpleButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Picture_LogoCliente = New System.Windows.Forms.PictureBox
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox_Busqueda = New System.Windows.Forms.TextBox
        Me.Combo_Tipo_Busqueda = New System.Windows.Forms.ComboBox
        Me.Label_Buscar_por = New System.Windows.Forms.Label
        Me.GridControl_Lista_Clientes = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Num = New DevExpress.XtraGrid.Columns.GridColumn
        Me.button_VerTodo = New DevExpress.XtraEditors.SimpleButton
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Lista_Clientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1_Numero_Clientes
        '
        Me.Label1_Numero_Clientes.AutoSize = True
        Me.Label1_Numero_Clientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_Numero_Clientes.ForeColor = System.Drawing.Color.Red
        Me.Label1_Numero_Clientes.Location = New System.Drawing.Point(140, 489)
        Me.Label1_Numero_Clientes.Name = "Label1_Numero_Clientes"
        Me.Label1_Numero_Clientes.Size = New System.Drawing.Size(14, 13)
        Me.Label1_Numero_Clientes.TabIndex = 172
        Me.Label1_Numero_Clientes.Text = "0"
        '
        'Label_Registros_Encontrados
        '
        Me.Label_Registros_Encontrados.AutoSize = True
        Me.Label_Registros_Encontrados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Registros_Encontrados.ForeColor = System.Drawing.Color.Black
        Me.Label_Registros_Encontrados.Location = New System.Drawing.Point(6, 489)
        Me.Label_Registros_Encontrados.Name = "Label_Registros_Encontrados"
        Me.Label_Registros_Encontrados.Size = New System.Drawing.Size(131, 13)
        Me.Label_Registros_Encontrados.TabIndex = 171
        Me.Label_Registros_Encontrados.Text = "Clientes Encontrados:"
        '
        'Button_Cancelar
        '
        Me.Button_Cancelar.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Cancelar.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Cancelar.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Cancelar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Cancelar.Appearance.Options.UseBackColor = True
        Me.Button_Cancelar.Appearance.Options.UseForeColor = True
        Me.Button_Cancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Cancelar.Location = New System.Drawing.Point(445, 489)
        Me.Button_Cancelar.Name = "Button_Cancelar"
        Me.Button_Cancelar.Size = New System.Drawing.Size(159, 21)
        Me.Button_Cancelar.TabIndex = 170
        Me.Button_Cancelar.Text = "Salir"
        '
        'Button_Aceptar
        '
        Me.Button_Aceptar.Appearance.BackColor = System.Drawing.Color.Black
        Me.Button_Aceptar.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.Button_Aceptar.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button_Aceptar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Button_Aceptar.Appearance.Options.UseBackColor = True
        Me.Button_Aceptar.Appearance.Options.UseForeColor = True
        Me.Button_Aceptar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Button_Aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Aceptar.Location = New System.Drawing.Point(280, 489)
        Me.Button_Aceptar.Name = "Button_Aceptar"
        Me.Button_Aceptar.Size = New System.Drawing.Size(159, 21)
        Me.Button_Aceptar.TabIndex = 169
        Me.Button_Aceptar.Text = "Aceptar los Seleccionados"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(9, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(443, 54)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "Selección de Interesados"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture_LogoCliente
        '
        Me.Picture_LogoCliente.Image = CType(resources.GetObject("Picture_LogoCliente.Image"), System.Drawing.Image)
        Me.Picture_LogoCliente.Location = New System.Drawing.Point(482, 12)
        Me.Picture_LogoCliente.Name = "Picture_LogoCliente"
        Me.Picture_LogoCliente.Size = New System.Drawing.Size(120, 56)
        Me.Picture_LogoCliente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_LogoCliente.TabIndex = 154
        Me.Picture_LogoCliente.TabStop = False
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 134)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.LimeGreen
        Me.ProgressBarControl1.Properties.Appearance.BackColor2 = System.Drawing.Color.Honeydew
        Me.ProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ProgressBarControl1.Properties.PercentView = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(592, 14)
        Me.ProgressBarControl1.TabIndex = 195
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.Location = New System.Drawing.Point(482, 106)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(120, 21)
        Me.SimpleButton1.TabIndex = 194
        Me.SimpleButton1.Text = "Buscar Cliente"
        '
        'TextBox_Busqueda
        '
        Me.TextBox_Busqueda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Busqueda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Busqueda.Location = New System.Drawing.Point(197, 107)
        Me.TextBox_Busqueda.Name = "TextBox_Busqueda"
        Me.TextBox_Busqueda.Size = New System.Drawing.Size(273, 20)
        Me.TextBox_Busqueda.TabIndex = 193
        '
        'Combo_Tipo_Busqueda
        '
        Me.Combo_Tipo_Busqueda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Tipo_Busqueda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Tipo_Busqueda.FormattingEnabled = True
        Me.Combo_Tipo_Busqueda.Location = New System.Drawing.Point(12, 107)
        Me.Combo_Tipo_Busqueda.Name = "Combo_Tipo_Busqueda"
        Me.Combo_Tipo_Busqueda.Size = New System.Drawing.Size(179, 21)
        Me.Combo_Tipo_Busqueda.TabIndex = 192
        '
        'Label_Buscar_por
        '
        Me.Label_Buscar_por.AutoSize = True
        Me.Label_Buscar_por.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Buscar_por.ForeColor = System.Drawing.Color.Black
        Me.Label_Buscar_por.Location = New System.Drawing.Point(-74, 227)
        Me.Label_Buscar_por.Name = "Label_Buscar_por"
        Me.Label_Buscar_por.Size = New System.Drawing.Size(72, 13)
        Me.Label_Buscar_por.TabIndex = 191
        Me.Label_Buscar_por.Text = "Buscar por:"
        '
        'GridControl_Lista_Clientes
        '
        Me.GridControl_Lista_Clientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_Lista_Clientes.Location = New System.Drawing.Point(9, 154)
        Me.GridControl_Lista_Clientes.MainView = Me.GridView1
        Me.GridControl_Lista_Clientes.Name = "GridControl_Lista_Clientes"
        Me.GridControl_Lista_Clientes.Size = New System.Drawing.Size(595, 329)
        Me.GridControl_Lista_Clientes.TabIndex = 196
        Me.GridControl_Lista_Clientes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.Honeydew
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Gold
        Me.GridView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.Ivory
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Gold
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.Num})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1045, 618, 216, 164)
        Me.GridView1.GridControl = Me.GridControl_Lista_Clientes
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.PaintStyleName = "Flat"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Nombre y Apellidos"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 456
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "N.I.F."
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 200
        '
        'Num
        '
        Me.Num.Caption = "Num"
        Me.Num.FieldName = "Num"
        Me.Num.Name = "Num"
        '
        'button_VerTodo
        '
        Me.button_VerTodo.Appearance.BackColor = System.Drawing.Color.Black
        Me.button_VerTodo.Appearance.BackColor2 = System.Drawing.Color.Gainsboro
        Me.button_VerTodo.Appearance.ForeColor = System.Drawing.Color.White
        Me.button_VerTodo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.button_VerTodo.Appearance.Options.UseBackColor = True
        Me.button_VerTodo.Appearance.Options.UseForeColor = True
        Me.button_VerTodo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.button_VerTodo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_VerTodo.Location = New System.Drawing.Point(12, 80)
        Me.button_VerTodo.Name = "button_VerTodo"
        Me.button_VerTodo.Size = New System.Drawing.Size(179, 21)
        Me.button_VerTodo.TabIndex = 197
        Me.button_VerTodo.Text = "Listar Todos los Clientes"
        '
        'frm_Establecer_Clientes_Interesados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(619, 522)
        Me.Controls.Add(Me.button_VerTodo)
        Me.Controls.Add(Me.GridControl_Lista_Clientes)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.TextBox_Busqueda)
        Me.Controls.Add(Me.Combo_Tipo_Busqueda)
        Me.Controls.Add(Me.Label_Buscar_por)
        Me.Controls.Add(Me.Label1_Numero_Clientes)
        Me.Controls.Add(Me.Label_Registros_Encontrados)
        Me.Controls.Add(Me.Button_Cancelar)
        Me.Controls.Add(Me.Button_Aceptar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Picture_LogoCliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(635, 560)
        Me.MinimumSize = New System.Drawing.Size(635, 560)
        Me.Name = "frm_Establecer_Clientes_Interesados"
        Me.Text = "Selección de Arrendatarios."
        CType(Me.Picture_LogoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Lista_Clientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1_Numero_Clientes As System.Windows.Forms.Label
    Friend WithEvents Label_Registros_Encontrados As System.Windows.Forms.Label
    Friend WithEvents Button_Cancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Aceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Picture_LogoCliente As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox_Busqueda As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Tipo_Busqueda As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Buscar_por As System.Windows.Forms.Label
    Friend WithEvents GridControl_Lista_Clientes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents button_VerTodo As DevExpress.XtraEditors.SimpleButton

End Class
