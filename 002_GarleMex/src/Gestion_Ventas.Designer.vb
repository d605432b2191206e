<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gestion_Ventas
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
        Me.Label_Situacion = New System.Windows.Forms.Label()
        Me.ComboBox_Situacion = New System.Windows.Forms.ComboBox()
        Me.GridControl_Lista_Inmuebles = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Referencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Tipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Direccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Zona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Situacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Precio_Columna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Clientes_Columna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Button_Editar_Seleccionado = New DevExpress.XtraEditors.SimpleButton()
        Me.Button_Cerrar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl_Lista_Inmuebles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Titulo
        '
        Me.Label_Titulo.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Titulo.Location = New System.Drawing.Point(12, 9)
        Me.Label_Titulo.Size = New System.Drawing.Size(860, 40)
        Me.Label_Titulo.Text = "Ventas"
        Me.Label_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Situación
        '
        Me.Label_Situacion.Location = New System.Drawing.Point(12, 65)
        Me.Label_Situacion.Size = New System.Drawing.Size(130, 20)
        Me.Label_Situacion.Text = "Situación del Inmueble :"
        Me.ComboBox_Situacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Situacion.Location = New System.Drawing.Point(150, 62)
        Me.ComboBox_Situacion.Size = New System.Drawing.Size(200, 21)
        '
        'GridControl_Lista_Inmuebles
        '
        Me.GridControl_Lista_Inmuebles.Location = New System.Drawing.Point(12, 95)
        Me.GridControl_Lista_Inmuebles.MainView = Me.GridView1
        Me.GridControl_Lista_Inmuebles.Name = "GridControl_Lista_Inmuebles"
        Me.GridControl_Lista_Inmuebles.Size = New System.Drawing.Size(860, 380)
        Me.GridControl_Lista_Inmuebles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Referencia, Me.Tipo, Me.Direccion, Me.Zona, Me.Situacion, Me.Precio_Columna, Me.Clientes_Columna})
        Me.GridView1.GridControl = Me.GridControl_Lista_Inmuebles
        Me.GridView1.Name = "GridView1"
        Me.Referencia.Caption = "Referencia"
        Me.Referencia.FieldName = "Referencia"
        Me.Referencia.VisibleIndex = 0
        Me.Referencia.Width = 110
        Me.Tipo.Caption = "Tipo"
        Me.Tipo.FieldName = "Tipo"
        Me.Tipo.VisibleIndex = 1
        Me.Tipo.Width = 100
        Me.Direccion.Caption = "Dirección"
        Me.Direccion.FieldName = "Direccion"
        Me.Direccion.VisibleIndex = 2
        Me.Direccion.Width = 200
        Me.Zona.Caption = "Zona"
        Me.Zona.FieldName = "Zona"
        Me.Zona.VisibleIndex = 3
        Me.Zona.Width = 100
        Me.Situacion.Caption = "Situación"
        Me.Situacion.FieldName = "Situacion"
        Me.Situacion.VisibleIndex = 4
        Me.Situacion.Width = 100
        Me.Precio_Columna.Caption = "Precio"
        Me.Precio_Columna.FieldName = "Precio"
        Me.Precio_Columna.VisibleIndex = 5
        Me.Precio_Columna.Width = 80
        Me.Clientes_Columna.Caption = "Compradores"
        Me.Clientes_Columna.FieldName = "Clientes"
        Me.Clientes_Columna.VisibleIndex = 6
        Me.Clientes_Columna.Width = 160
        '
        'Botones
        '
        Me.Button_Editar_Seleccionado.Location = New System.Drawing.Point(12, 485)
        Me.Button_Editar_Seleccionado.Size = New System.Drawing.Size(200, 25)
        Me.Button_Editar_Seleccionado.Text = "Editar Inmueble Seleccionado"
        Me.Button_Cerrar.Location = New System.Drawing.Point(722, 485)
        Me.Button_Cerrar.Size = New System.Drawing.Size(150, 25)
        Me.Button_Cerrar.Text = "Cerrar"
        '
        'Gestion_Ventas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 522)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Titulo, Me.Label_Situacion, Me.ComboBox_Situacion, Me.GridControl_Lista_Inmuebles, Me.Button_Editar_Seleccionado, Me.Button_Cerrar})
        Me.Name = "Gestion_Ventas"
        Me.Text = "Gestión de Ventas"
        CType(Me.GridControl_Lista_Inmuebles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Titulo As System.Windows.Forms.Label
    Friend WithEvents Label_Situacion As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Situacion As System.Windows.Forms.ComboBox
    Friend WithEvents GridControl_Lista_Inmuebles As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Referencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Tipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Direccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Zona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Situacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Precio_Columna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Clientes_Columna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Button_Editar_Seleccionado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_Cerrar As DevExpress.XtraEditors.SimpleButton
End Class
