<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVisorInformes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVisorInformes))
        Me.CrystalReportViewer_VisorInformes = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'CrystalReportViewer_VisorInformes
        '
        Me.CrystalReportViewer_VisorInformes.ActiveViewIndex = -1
        Me.CrystalReportViewer_VisorInformes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer_VisorInformes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer_VisorInformes.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer_VisorInformes.Name = "CrystalReportViewer_VisorInformes"
        Me.CrystalReportViewer_VisorInformes.SelectionFormula = ""
        Me.CrystalReportViewer_VisorInformes.Size = New System.Drawing.Size(796, 574)
        Me.CrystalReportViewer_VisorInformes.TabIndex = 0
        Me.CrystalReportViewer_VisorInformes.ViewTimeSelectionFormula = ""
        '
        'frmVisorInformes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 574)
        Me.Controls.Add(Me.CrystalReportViewer_VisorInformes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(998, 873)
        Me.MinimumSize = New System.Drawing.Size(798, 598)
        Me.Name = "frmVisorInformes"
        Me.Text = "Informe."
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer_VisorInformes As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
