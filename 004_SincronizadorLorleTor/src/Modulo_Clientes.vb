' Defines a fixed-width client record in which each field's VBFixedString width fixes its slot
' when the structure goes through Visual Basic record file I/O. Option Strict Off allows implicit
' narrowing conversions and late binding in this file, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Module Modulo_Clientes

    ' *******************************************************************************************************************************
    ' ESTRUCTURAS E INDEXACION : GRAN PROBLEMA MORRIÑA, NECESITA JUNTAR CAMPOS CON DISTINTO TAAMAÑO  DE LA  ESTRUCTURA
    ' *******************************************************************************************************************************

    Structure Estructura_Clientes01
        ''' <summary>
        ''' The 39 declared widths sum to 1539 characters. Fields are laid out in declaration order,
        ''' so inserting, removing or resizing one shifts every later field and changes that total.
        ''' </summary>
        <VBFixedString(8)> Dim REFERENCIA As String
        <VBFixedString(25)> Dim REFERENCIA_PROPIA As String
        ''' <summary>
        ''' Nombre_Apellidos (50) and Nif (12) have the same widths as
        ''' Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short and Estructura_BUSQUEDA_NIF_Short in
        ''' Indexado_General.
        ''' </summary>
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
        ''' NO_UTILIZADO still takes up 30 characters, so removing it would move every field
        ''' declared after it.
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
        ''' <summary>
        ''' Vacio is the last field; its 13 characters bring the running total from 1526 to 1539.
        ''' </summary>
        <VBFixedString(13)> Dim Vacio As String

    End Structure

End Module
