<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Avisos_Lista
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
        Me.GridControl_Avisos = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Fecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Hora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.De = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Texto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Button_Cerrar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl_Avisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Titulo
        '
        Me.Label_Titulo.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Titulo.Location = New System.Drawing.Point(12, 9)
        Me.Label_Titulo.Size = New System.Drawing.Size(740, 36)
        Me.Label_Titulo.Text = "Avisos del Día"
        Me.Label_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridControl_Avisos
        '
        Me.GridControl_Avisos.Location = New System.Drawing.Point(12, 55)
        Me.GridControl_Avisos.MainView = Me.GridView1
        Me.GridControl_Avisos.Name = "GridControl_Avisos"
        Me.GridControl_Avisos.Size = New System.Drawing.Size(740, 300)
        Me.GridControl_Avisos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Fecha, Me.Hora, Me.De, Me.Nombre, Me.Texto})
        Me.GridView1.GridControl = Me.GridControl_Avisos
        Me.GridView1.Name = "GridView1"
        Me.Fecha.Caption = "Fecha"
        Me.Fecha.FieldName = "Fecha"
        Me.Fecha.VisibleIndex = 0
        Me.Fecha.Width = 80
        Me.Hora.Caption = "Hora"
        Me.Hora.FieldName = "Hora"
        Me.Hora.VisibleIndex = 1
        Me.Hora.Width = 50
        Me.De.Caption = "De"
        Me.De.FieldName = "De"
        Me.De.VisibleIndex = 2
        Me.De.Width = 80
        Me.Nombre.Caption = "Nombre / Referencia"
        Me.Nombre.FieldName = "Nombre"
        Me.Nombre.VisibleIndex = 3
        Me.Nombre.Width = 180
        Me.Texto.Caption = "Aviso"
        Me.Texto.FieldName = "Texto"
        Me.Texto.VisibleIndex = 4
        Me.Texto.Width = 330
        '
        'Button_Cerrar
        '
        Me.Button_Cerrar.Location = New System.Drawing.Point(602, 365)
        Me.Button_Cerrar.Size = New System.Drawing.Size(150, 25)
        Me.Button_Cerrar.Text = "Cerrar"
        '
        'Avisos_Lista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 402)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Titulo, Me.GridControl_Avisos, Me.Button_Cerrar})
        Me.Name = "Avisos_Lista"
        Me.Text = "Avisos"
        CType(Me.GridControl_Avisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Titulo As System.Windows.Forms.Label
    Friend WithEvents GridControl_Avisos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Fecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Hora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents De As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Texto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Button_Cerrar As DevExpress.XtraEditors.SimpleButton
End Class
