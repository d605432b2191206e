Imports System.Data.SqlClient
Imports GarleMex.Modulo_Videos
Imports System.Data.Common
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports CrystalDecisions.Shared
Imports GarleMex.ManipulacionArchivos
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO.Compression
Imports GarleMex.Modulo_Clientes

Module Modulo_Clientes
    ''' <summary>
    ''' Client record stored in fixed-width form. The VBFixedString widths apply only when
    ''' FileGet/FilePut read or write the record: shorter values are padded with spaces and longer
    ''' ones are truncated. The widths add up to 1539 characters. Changing, adding or reordering any
    ''' field shifts every field after it, and existing client files then read wrongly.
    ''' </summary>
    Public Structure Estructura_Clientes01
        <VBFixedString(8)> Dim REFERENCIA As String
        <VBFixedString(25)> Dim REFERENCIA_PROPIA As String
        <VBFixedString(50)> Dim Nombre_Apellidos As String
        <VBFixedString(12)> Dim Nif As String
        <VBFixedString(50)> Dim Dirección As String
        <VBFixedString(40)> Dim Población As String
        <VBFixedString(40)> Dim Provincia As String
        <VBFixedString(10)> Dim Codigo_Postal As String
        <VBFixedString(20)> Dim Teléfono As String
        <VBFixedString(20)> Dim Fax As String
        <VBFixedString(20)> Dim Movil As String
        <VBFixedString(50)> Dim E_Mail As String
        <VBFixedString(28)> Dim Cuenta_Corriente As String
        <VBFixedString(1)> Dim Borrado As String
        <VBFixedString(50)> Dim SITUACION_CLIENTE As String
        <VBFixedString(10)> Dim presupuesto_Desde As String
        <VBFixedString(10)> Dim presupuesto_Hasta As String
        ''' <summary>
        ''' Keeps its 30 characters as they are. Dropping this field would move every later field by
        ''' 30.
        ''' </summary>
        <VBFixedString(30)> Dim NO_UTILIZADO As String
        <VBFixedString(10)> Dim Visita_Fecha_Primera_Visita As String
        <VBFixedString(10)> Dim Visita_Fecha_Ultima_Visita As String
        <VBFixedString(1)> Dim avisar As String
        <VBFixedString(6)> Dim NOTAS As String
        <VBFixedString(100)> Dim TipoInmueble_Interesado As String
        <VBFixedString(20)> Dim Interesado_En As String
        <VBFixedString(8)> Dim Cliente_CONFIRMADO_Situacion As String
        <VBFixedString(150)> Dim Expendiente_numero As String
        <VBFixedString(80)> Dim Referencia_Unica_Inmueble As String
        <VBFixedString(80)> Dim Alquilo_o_Compro As String
        <VBFixedString(100)> Dim Contrato_Alquiler_Desde As String
        <VBFixedString(100)> Dim Contrato_Alquiler_Hasta As String
        <VBFixedString(100)> Dim Fecha_Primer_Vencimiento_Alquiler As String
        <VBFixedString(100)> Dim Fecha_de_Compra As String
        <VBFixedString(35)> Dim Preferencia_Zona As String
        <VBFixedString(35)> Dim Grupo_Cliente As String
        <VBFixedString(2)> Dim Aviso_SiNo As String
        <VBFixedString(10)> Dim Aviso_Fecha As String
        <VBFixedString(5)> Dim Aviso_Hora As String
        <VBFixedString(100)> Dim Aviso_Texto As String
        <VBFixedString(13)> Dim Vacio As String
    End Structure

    ''' <summary>
    ''' The record with its empty fields made one space: FilePut writes an empty fixed-length field
    ''' as NUL characters, which the readers' Trim does not take for blank; a space is padded with
    ''' spaces.
    ''' </summary>
    Public Function Sin_Campos_Vacios(Of T As Structure)(ByVal Registro As T) As T
        Dim Caja As ValueType = Registro
        For Each Campo In GetType(T).GetFields()
            If Campo.FieldType Is GetType(String) AndAlso String.IsNullOrEmpty(CStr(Campo.GetValue(Caja))) Then Campo.SetValue(Caja, " ")
        Next
        Return CType(Caja, T)
    End Function

    ''' <summary>
    ''' The date a record keeps as dd/MM/yyyy, for a date editor: Nothing when it keeps none.
    ''' </summary>
    Public Function Fecha_Guardada(ByVal Texto As String) As Object
        Dim Fecha As Date
        If Date.TryParseExact(LimpiaCaracteres(Texto).Trim, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Fecha) Then Return Fecha
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills a zone combo and a client-group combo from Data\Zonas_GruposClientes.dat, where the
    ''' tools form keeps them (a record holds a zone or a group): the visible ones not deleted, after
    ''' a blank entry for none.
    ''' </summary>
    Public Sub Carga_Zonas_y_Grupos(ByVal Zonas As ComboBox, ByVal Grupos As ComboBox)
        Dim Registro As New Estructura_Zonas_GruposClientes
        Zonas.Items.Clear()
        Zonas.Items.Add("")
        Grupos.Items.Clear()
        Grupos.Items.Add("")
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Zonas_GruposClientes.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro))
        For i As Long = 1 To LOF(Fichero) \ Len(Registro)
            FileGet(Fichero, Registro, i)
            If Registro.Zonas.Trim <> "" And Registro.Zonas_BORRADO <> BORRADO_SI And Registro.Zonas_Visible = "SI" Then Zonas.Items.Add(Registro.Zonas.Trim)
            If Registro.Grupos_Clientes.Trim <> "" And Registro.Grupos_Clientes_BORRADO <> BORRADO_SI And Registro.Grupos_Clientes_Visible = "SI" Then Grupos.Items.Add(Registro.Grupos_Clientes.Trim)
        Next
        FileClose(Fichero)
    End Sub
End Module
