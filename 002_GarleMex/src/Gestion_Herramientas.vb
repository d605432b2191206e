' Saves a new zone or client-group record when a grid's row count changes, and opens two other
' forms from buttons. The two row-count handlers act only while Nuevo_Registro is set. They share
' the class fields holding the pending name and visible flag, and clear both fields and the flag
' after saving.
Imports System.Drawing.Printing

Partial Public Class Gestion_Herramientas
    Inherits System.Windows.Forms.Form
    Dim NO_Modifica As Boolean
    Dim Nuevo_Registro As Boolean
    Dim Zona05 As String
    Dim Zona_Visible05 As String
    Dim Grupo_Cliente05 As String
    Dim Grupo_Cliente_Visible05 As String
    ''' <summary>
    ''' Builds a zone record from Zona05 and Zona_Visible05 with blank client-group fields, saves it
    ''' through Guardar_Zonas, then resets the pending values so later row-count changes return at
    ''' once.
    ''' </summary>
    Private Sub GridView4_RowCountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView4.RowCountChanged
        If Nuevo_Registro = False Then
            Exit Sub
        End If

        Dim registro As Integer
        Dim Mensaje_Error As String
        Dim Zonas As DevExpress.XtraGrid.Views.Base.ColumnView
        Zonas = GridControl_Zonas.MainView

        Dim DatosZonas As Estructura_Zonas_GruposClientes
        DatosZonas = Nothing

        Dim Numero_de_Filas As Integer
        Numero_de_Filas = GridView3.RowCount - 1

        registro = 0

        NO_Modifica = True
        ' Fields are fixed width: name padded to 35 characters, visible flag to 2, deletion marker
        ' 3 spaces, filler 100. For example, " Norte " trims to "Norte" plus 30 spaces. PadRight
        ' never shortens, so a longer value is kept whole.
        DatosZonas.Zonas = Zona05.Trim.PadRight(35, " "c)
        DatosZonas.Zonas_Visible = Zona_Visible05.Trim.PadRight(2, " "c)
        DatosZonas.Zonas_BORRADO = "   "

        DatosZonas.Grupos_Clientes = " ".PadRight(35, " "c)
        DatosZonas.Grupos_Clientes_Visible = "  "
        DatosZonas.Grupos_Clientes_BORRADO = "   "
        DatosZonas.Vacio = " ".PadRight(100, " "c)
        NO_Modifica = False
        Mensaje_Error = Guardar_Zonas(DatosZonas, registro)

        Zona05 = ""
        Zona_Visible05 = ""

        Nuevo_Registro = False
    End Sub
    ''' <summary>
    ''' Mirror of the zone handler for client groups. Zone fields are blanked, and Grupo_Cliente05
    ''' and Grupo_Cliente_Visible05 fill the group fields before saving through
    ''' Guardar_Grupos_Clientes.
    ''' </summary>
    Private Sub GridView5_RowCountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView5.RowCountChanged
        If Nuevo_Registro = False Then
            Exit Sub
        End If

        Dim registro As Integer
        Dim Mensaje_Error As String
        Dim Zonas As DevExpress.XtraGrid.Views.Base.ColumnView
        Zonas = GridControl_Zonas.MainView

        Dim DatosZonas As Estructura_Zonas_GruposClientes
        DatosZonas = Nothing

        Dim Numero_de_Filas As Integer
        Numero_de_Filas = GridView3.RowCount - 1

        registro = 0

        NO_Modifica = True

        DatosZonas.Zonas = " ".PadRight(35, " "c)
        DatosZonas.Zonas_Visible = " ".PadRight(2, " "c)
        DatosZonas.Zonas_BORRADO = "   "

        DatosZonas.Grupos_Clientes = Grupo_Cliente05.Trim.PadRight(35, " "c)
        DatosZonas.Grupos_Clientes_Visible = Grupo_Cliente_Visible05.Trim.PadRight(2, " "c)
        DatosZonas.Grupos_Clientes_BORRADO = "   "
        DatosZonas.Vacio = " ".PadRight(100, " "c)
        NO_Modifica = False
        Mensaje_Error = Guardar_Grupos_Clientes(DatosZonas, registro)

        Grupo_Cliente05 = ""
        Grupo_Cliente_Visible05 = ""

        Nuevo_Registro = False
    End Sub

    ''' <summary>
    ''' Opens Calculo_Hipoteca as a non-modal window, centred, with an empty Tag.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim Datos_del_Prestamo As New Calculo_Hipoteca
        Datos_del_Prestamo.StartPosition = FormStartPosition.CenterScreen
        Datos_del_Prestamo.Tag = ""
        Datos_del_Prestamo.Show()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' The shared Abre_los_Avisos_del_Dia flag is set before the list form is created and shown
        ' non-modally.
        Abre_los_Avisos_del_Dia = True
        Dim Lista_de_Avisos As New Avisos_Lista
        Lista_de_Avisos.StartPosition = FormStartPosition.CenterScreen
        Lista_de_Avisos.Tag = ""
        Lista_de_Avisos.Show()
    End Sub

End Class
