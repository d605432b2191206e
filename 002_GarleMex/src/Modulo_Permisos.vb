''' <summary>
''' Holds application-wide permission state in module-level public variables that any code in the
''' project can read or set. It consists of a supervisor flag, four structures of Boolean flags
''' grouped by area (clients, properties, owners, other tools), and a structure wrapping an indexed
''' Boolean array. Nothing here fills in or checks the flags, so every one starts False until other
''' code assigns it.
''' </summary>
Module Modulo_Permisos
    Public Es_el_Supervisor As Boolean
    Public Permisos_CLIENTES As Estructura_Permisos_CLIENTES
    Public Permisos_INMUEBLES As Estructura_Permisos_INMUEBLES
    Public Permisos_PROPIETARIOS As Estructura_Permisos_PROPIETARIOS
    Public Permisos_OTROS As Estructura_Permisos_OTROS
    ''' <summary>
    ''' Assigning Nothing to a structure gives its default value, so posicion starts as Nothing and
    ''' must be ReDim'd before any index is read or written.
    ''' </summary>
    Public New_Permisos_Cloud As FICHA_Ext7_02 = Nothing

    Public Structure Estructura_A
        ''' <summary>
        ''' VBFixedString only fixes the length for VB file functions such as FilePut and FileGet;
        ''' ordinary assignments can still store longer strings.
        ''' </summary>
        <VBFixedString(1)> Public A As String
    End Structure

#Region "PERMISOS DE CADA PARTE DE LA APLICACION"
    ' Permisos de Clientes
    Public Structure Estructura_Permisos_CLIENTES
        ''' <summary>
        ''' Dim fields inside a Structure are Public, so callers set these flags directly; each
        ''' defaults to False, which grants nothing.
        ''' </summary>
        Dim Acceso_a_Clientes_01 As Boolean
        Dim Acceso_a_Borrar_un_Cliente_02 As Boolean
        Dim Acceso_a_Notas_de_Clientes_04 As Boolean
        Dim Acceso_a_Imprimir_Clientes_05 As Boolean
        Dim Acceso_a_Grabar_Clientes_Existentes_06 As Boolean
        Dim Acceso_a_Grabar_Clientes_Nuevos_07 As Boolean
        Dim Acceso_a_Imprimir_Lista_de_Clientes_08 As Boolean
    End Structure

    ' Permisos de Inmuebles
    Public Structure Estructura_Permisos_INMUEBLES
        Dim Acceso_a_Inmueble_09 As Boolean
        Dim Acceso_a_Borrar_un_Inmueble_10 As Boolean
        Dim Acceso_a_Fotos_de_Inmuebles_11 As Boolean
        Dim Acceso_a_Documentos_de_Inmuebles_12 As Boolean
        Dim Acceso_a_Videos_de_Inmuebles_13 As Boolean
        Dim Acceso_a_Notas_de_Inmuebles_14 As Boolean
        Dim Acceso_a_Imprimir_Inmuebles_15 As Boolean
        Dim Acceso_a_Grabar_Inmuebles_Existentes_16 As Boolean
        Dim Acceso_a_Grabar_Inmuebles_Nuevos_17 As Boolean
        Dim Acceso_a_Imprimir_Lista_de_Inmuebles_18 As Boolean
        Dim Acceso_a_Comisiones_de_Inmuebles_19 As Boolean
    End Structure

    ' Permisos de Propietarios
    Public Structure Estructura_Permisos_PROPIETARIOS
        Dim Acceso_a_Propietarios_20 As Boolean
        Dim Acceso_a_Borrar_un_Propietario_21 As Boolean
        Dim Acceso_a_Notas_de_Propietarios_23 As Boolean
        Dim Acceso_a_Imprimir_Propietarios_24 As Boolean
        Dim Acceso_a_Grabar_Propietarios_Existentes_25 As Boolean
        Dim Acceso_a_Grabar_Propietarios_Nuevos_26 As Boolean
        Dim Acceso_a_Imprimir_Lista_de_Propietarios_27 As Boolean
    End Structure

    ' Permisos de Otros
    Public Structure Estructura_Permisos_OTROS
        Dim Acceso_a_Estadísticas_28 As Boolean
        Dim Acceso_a_Folletos_Publicitarios_29 As Boolean
        Dim Acceso_a_Agenda_del_Servidor_30 As Boolean
        Dim Acceso_a_Herramientas_31 As Boolean
    End Structure
#End Region
    Public Structure FICHA_Ext7_02
        ''' <summary>
        ''' VBFixedArray(200) sets an upper bound of 200, meaning 201 elements indexed 0 to 200 for
        ''' file I/O; the attribute does not allocate the array.
        ''' </summary>
        <VBFixedArray(200)> Public posicion() As Boolean
    End Structure
End Module
