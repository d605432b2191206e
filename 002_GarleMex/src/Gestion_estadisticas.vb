' Partial designer class for a Windows Forms statistics window: its constructor builds the
' controls through InitializeComponent, and Dispose releases the designer component container. It
' declares combo boxes, labels, DevExpress buttons, picture boxes and a print document, plus a
' selected-option integer, an array of Estructura_Inmueble01 and a frmVisorInformes reference.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Gestion_estadisticas
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' Components are released only on an explicit Dispose call with disposing True, and
            ' only when the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind to these controls' events.
    ''' </summary>
    Friend WithEvents Combo_Tipo_Estadistica As System.Windows.Forms.ComboBox
    Friend WithEvents Label_tipo_estadistica As System.Windows.Forms.Label
    Friend WithEvents ComboBox_tipo_Inmueble As System.Windows.Forms.ComboBox
    Friend WithEvents Label_tipo_Inmueble As System.Windows.Forms.Label
    Friend WithEvents ComboBox_años As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Meses As System.Windows.Forms.ComboBox
    Friend WithEvents Label_meses As System.Windows.Forms.Label
    Friend WithEvents Label_datos_resumen As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Ejecutar_Analisis As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox_estadistica_operacion As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_estadistica_fecha As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_estadistica_inmueble As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button_VerInforme As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_ImpGrafico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox


    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim opcionEstadistica As Integer

    ''' <summary>
    ''' Declared without a size, so it is Nothing until assigned and must be checked before
    ''' indexing.
    ''' </summary>
    Dim lista_inmuebles_en_Memoria() As Estructura_Inmueble01 ' Importante para el tema de las estadisticas


#Region "ESTADISTICAS"
#Region "MUCHOS PROCEDIMIENTOS ESTADISTICAS"


    Dim frm As frmVisorInformes

#End Region
#End Region

End Class
