''' <summary>
''' Groups access flags for four areas into Boolean structures that have no fixed-length attributes.
''' A new instance has every flag False, so nothing is allowed until each flag is set.
''' </summary>
Module Modulo_Permisos

    ''' <summary>
    ''' The numeric suffix is part of each field name, and the suffixes run from 01 to 31 across the
    ''' four structures, so code that maps numbers to flags must use the names exactly as declared.
    ''' </summary>
    Public Structure Estructura_Permisos_CLIENTES
        Dim Acceso_a_Clientes_01 As Boolean
        Dim Acceso_a_Borrar_un_Cliente_02 As Boolean
        Dim Acceso_a_Notas_de_Clientes_04 As Boolean
        Dim Acceso_a_Imprimir_Clientes_05 As Boolean
        Dim Acceso_a_Grabar_Clientes_Existentes_06 As Boolean
        Dim Acceso_a_Grabar_Clientes_Nuevos_07 As Boolean
        Dim Acceso_a_Imprimir_Lista_de_Clientes_08 As Boolean

    End Structure

    ''' <summary>
    ''' Eleven flags, the largest of the four groups.
    ''' </summary>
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
    Public Structure Estructura_Permisos_PROPIETARIOS
        Dim Acceso_a_Propietarios_20 As Boolean
        Dim Acceso_a_Borrar_un_Propietario_21 As Boolean
        Dim Acceso_a_Notas_de_Propietarios_23 As Boolean
        Dim Acceso_a_Imprimir_Propietarios_24 As Boolean
        Dim Acceso_a_Grabar_Propietarios_Existentes_25 As Boolean
        Dim Acceso_a_Grabar_Propietarios_Nuevos_26 As Boolean
        Dim Acceso_a_Imprimir_Lista_de_Propietarios_27 As Boolean

    End Structure

    ''' <summary>
    ''' Four flags for areas outside the CLIENTES, INMUEBLES and PROPIETARIOS groups.
    ''' </summary>
    Public Structure Estructura_Permisos_OTROS
        Dim Acceso_a_Estadísticas_28 As Boolean
        Dim Acceso_a_Folletos_Publicitarios_29 As Boolean
        Dim Acceso_a_Agenda_del_Servidor_30 As Boolean
        Dim Acceso_a_Herramientas_31 As Boolean

    End Structure
End Module
