<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gestion_Visitas
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_Titulo = New System.Windows.Forms.Label()
        Me.TextBox_Filtro = New System.Windows.Forms.TextBox()
        Me.Button_Buscar = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_BuscarTodas = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl_Lista_Visitas = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Fecha_Prevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Hora_Prevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Inmueble = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Situacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Button_NuevaVisita = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Editar_Seleccionada = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Cerrar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl_Lista_Visitas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Titulo
        '
        Me.Label_Titulo.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Titulo.Location = New System.Drawing.Point(12, 9)
        Me.Label_Titulo.Size = New System.Drawing.Size(760, 40)
        Me.Label_Titulo.Text = "Visitas"
        Me.Label_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Búsqueda
        '
        Me.TextBox_Filtro.Location = New System.Drawing.Point(12, 62)
        Me.TextBox_Filtro.Size = New System.Drawing.Size(420, 20)
        Me.Button_Buscar.Location = New System.Drawing.Point(442, 60)
        Me.Button_Buscar.Size = New System.Drawing.Size(150, 23)
        Me.Button_Buscar.Text = "Buscar"
        Me.Button_BuscarTodas.Location = New System.Drawing.Point(602, 60)
        Me.Button_BuscarTodas.Size = New System.Drawing.Size(170, 23)
        Me.Button_BuscarTodas.Text = "Todas las Visitas"
        '
        'GridControl_Lista_Visitas
        '
        Me.GridControl_Lista_Visitas.Location = New System.Drawing.Point(12, 95)
        Me.GridControl_Lista_Visitas.MainView = Me.GridView1
        Me.GridControl_Lista_Visitas.Name = "GridControl_Lista_Visitas"
        Me.GridControl_Lista_Visitas.Size = New System.Drawing.Size(760, 380)
        Me.GridControl_Lista_Visitas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Fecha_Prevista, Me.Hora_Prevista, Me.Cliente, Me.Inmueble, Me.Situacion})
        Me.GridView1.GridControl = Me.GridControl_Lista_Visitas
        Me.GridView1.Name = "GridView1"
        Me.Fecha_Prevista.Caption = "Fecha Prevista"
        Me.Fecha_Prevista.FieldName = "Fecha_Prevista"
        Me.Fecha_Prevista.Visible = True
        Me.Fecha_Prevista.VisibleIndex = 0
        Me.Fecha_Prevista.Width = 100
        Me.Hora_Prevista.Caption = "Hora"
        Me.Hora_Prevista.FieldName = "Hora_Prevista"
        Me.Hora_Prevista.Visible = True
        Me.Hora_Prevista.VisibleIndex = 1
        Me.Hora_Prevista.Width = 60
        Me.Cliente.Caption = "Cliente"
        Me.Cliente.FieldName = "Cliente"
        Me.Cliente.Visible = True
        Me.Cliente.VisibleIndex = 2
        Me.Cliente.Width = 260
        Me.Inmueble.Caption = "Inmueble"
        Me.Inmueble.FieldName = "Inmueble"
        Me.Inmueble.Visible = True
        Me.Inmueble.VisibleIndex = 3
        Me.Inmueble.Width = 200
        Me.Situacion.Caption = "Situación"
        Me.Situacion.FieldName = "Situacion"
        Me.Situacion.Visible = True
        Me.Situacion.VisibleIndex = 4
        Me.Situacion.Width = 100
        '
        'Botones
        '
        Me.Button_NuevaVisita.Location = New System.Drawing.Point(12, 485)
        Me.Button_NuevaVisita.Size = New System.Drawing.Size(180, 25)
        Me.Button_NuevaVisita.Text = "Nueva Visita"
        Me.Button_Editar_Seleccionada.Location = New System.Drawing.Point(202, 485)
        Me.Button_Editar_Seleccionada.Size = New System.Drawing.Size(180, 25)
        Me.Button_Editar_Seleccionada.Text = "Editar Visita Seleccionada"
        Me.Button_Cerrar.Location = New System.Drawing.Point(622, 485)
        Me.Button_Cerrar.Size = New System.Drawing.Size(150, 25)
        Me.Button_Cerrar.Text = "Cerrar"
        '
        'Gestion_Visitas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 522)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Titulo, Me.TextBox_Filtro, Me.Button_Buscar, Me.Button_BuscarTodas, Me.GridControl_Lista_Visitas, Me.Button_NuevaVisita, Me.Button_Editar_Seleccionada, Me.Button_Cerrar})
        Me.Name = "Gestion_Visitas"
        Me.Text = "Gestión de Visitas"
        CType(Me.GridControl_Lista_Visitas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Titulo As System.Windows.Forms.Label
    Friend WithEvents TextBox_Filtro As System.Windows.Forms.TextBox
    Friend WithEvents Button_Buscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_BuscarTodas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl_Lista_Visitas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Fecha_Prevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Hora_Prevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Inmueble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Situacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Button_NuevaVisita As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Editar_Seleccionada As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Cerrar As DevExpress.XtraEditors.SimpleButton
End Class
