Module Modulo_Clientes
#Region "CLIENTES"
    ''' <summary>
    ''' Wraps a single Clientes01 record, so its layout is exactly that of Clientes01_Estructura.
    ''' </summary>
    Structure Clientes_Completa_Estructura
        Dim Clientes01 As Clientes01_Estructura
    End Structure
    ''' <summary>
    ''' Widths total 4445 characters. Any change to a width or to field order moves every later
    ''' field.
    ''' </summary>
    Structure Clientes01_Estructura
        <VBFixedString(15)> Public Nombre As String 'Tamaño fijo de la matriz
        <VBFixedString(35)> Public Apellidos As String 'Tamaño fijo de la matriz
        <VBFixedString(35)> Public Direccion As String 'Tamaño fijo de la matriz
        <VBFixedString(30)> Public Poblacion As String 'Tamaño fijo de la matriz
        <VBFixedString(6)> Public CODIGO_POSTAL As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public TELEFONO_CASA As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public TELEFONO_OFICINA As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public Fax As String 'Tamaño fijo de la matriz
        <VBFixedString(12)> Public Nif As String 'Tamaño fijo de la matriz
        <VBFixedString(20)> Public PROFESION As String 'Tamaño fijo de la matriz
        ''' <summary>
        ''' Dates are held as 8-character text, not as Date values.
        ''' </summary>
        <VBFixedString(8)> Public FECHA_NACIMIENTO As String 'Tamaño fijo de la matriz
        <VBFixedString(8)> Public FECHA_CARNET As String 'Tamaño fijo de la matriz
        <VBFixedString(25)> Public Provincia As String 'Tamaño fijo de la matriz
        <VBFixedString(5)> Public NOTAS As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public Movil As String 'Tamaño fijo de la matriz
        <VBFixedString(35)> Public E_Mail As String 'Tamaño fijo de la matriz
        '''''''********************* _INFORMES** ''''''''''
        <VBFixedString(15)> Public Inf_SumaFiniquitos As String
        ''' <summary>
        ''' Report totals are stored as 15-character text. They must be parsed before arithmetic,
        ''' and longer values are cut on write.
        ''' </summary>
        <VBFixedString(15)> Public Inf_SumaTotalCapitalPolizasActivas As String
        <VBFixedString(15)> Public Inf_SumaTotalCapitalPolizasAnuladas As String
        <VBFixedString(15)> Public Inf_SumaTotalPrimaPolizasActivas As String
        <VBFixedString(15)> Public Inf_SumaTotalPrimaPolizasAnuladas As String
        <VBFixedString(15)> Public Inf_SumaTotalComisionesPolizasActivas As String
        <VBFixedString(15)> Public Inf_SumaTotalComisionesPolizasAnuladas As String
        '105
        <VBFixedString(1500)> Public Inf_AgregaNombreCompañias As String
        ''' <summary>
        ''' The Inf_ block runs from character 291 to 2851: 105 for the sums, 2250 for the two name
        ''' lists, 50 for the counts, 150 for the recibo totals and 6 for the stars.
        ''' </summary>
        <VBFixedString(750)> Public Inf_AgregaNombreRamos As String
        <VBFixedString(10)> Public Inf_CalculaNumeroCompañias As String
        <VBFixedString(10)> Public Inf_CalculaNumeroRamos As String
        <VBFixedString(10)> Public Inf_CalculaNumeroSiniestros As String
        <VBFixedString(10)> Public Inf_CalculaNumeroPolizasActivas As String
        <VBFixedString(10)> Public Inf_CalculaNumeroPolizasAnuladas As String
        <VBFixedString(15)> Public Inf_CalculaNumeroRecibosActivos As String
        <VBFixedString(15)> Public Inf_CalculaNumeroRecibosAnulados As String
        <VBFixedString(15)> Public Inf_CalculaTotalRecibosActivos As String
        <VBFixedString(15)> Public Inf_CalculaPrimaRecibosActivos As String
        <VBFixedString(15)> Public Inf_CalculaComisionRecibosActivos As String
        <VBFixedString(15)> Public Inf_CalculaComisionSubRecibosActivos As String
        <VBFixedString(15)> Public Inf_CalculaTotalRecibosAnulados As String
        <VBFixedString(15)> Public Inf_CalculaPrimaRecibosAnulados As String
        <VBFixedString(15)> Public Inf_CalculaComisionRecibosAnulados As String
        <VBFixedString(15)> Public Inf_CalculaComisionSubRecibosAnulados As String
        <VBFixedString(2)> Public Inf_Estrellas_CapitalPolizas As String
        <VBFixedString(2)> Public Inf_Estrellas_PrimaPolizas As String
        <VBFixedString(2)> Public Inf_Estrellas_ComisionPolizas As String
        '''''''''''' ************** FIN _INFORMES
        <VBFixedString(1439)> Public Obsoleto_NO_SE_UTILIZA As String 'INFORMES Aquí Podemos Borrar 1365- 1439
        ''' <summary>
        ''' Obsoleto_NO_SE_UTILIZA above still fills characters 2852 to 4290. Removing it moves
        ''' REFERENCIA and everything after it.
        ''' </summary>
        <VBFixedString(6)> Public REFERENCIA As String 'Tamaño fijo de la matriz
        <VBFixedString(9)> Public Vacio_de_la_Referencia As String 'Tamaño fijo de la matriz
        <VBFixedString(8)> Public FECHA_DE_ALTA As String 'Tamaño fijo de la matriz
        <VBFixedString(32)> Public Grupo_de_Clientes As String
        <VBFixedString(1)> Public Repaso_Clientes As String
        <VBFixedString(3)> Public BORRADO As String 'Tamaño fijo de la matriz
        <VBFixedString(8)> Public Vacio_Antigua_REFERENCIA_CLIENTE As String
        <VBFixedString(14)> Public Satelite As String
        <VBFixedString(8)> Public Fecha_Ultima_Visita As String 'Tamaño fijo de la matriz

        <VBFixedString(4)> Public Numero_SubAgente As String
        <VBFixedString(15)> Public Referencia_Propia As String 'Tamaño fijo de la matriz

        <VBFixedString(1)> Public Control As String 'Tamaño fijo de la matriz
        <VBFixedString(10)> Public Codigo_Cliente_ZURICH As String 'Tamaño fijo de la matriz
        <VBFixedString(2)> Public Indica_Nota_Creda_en_Satelite As String
        ''' <summary>
        ''' Otros_Vacio's 34 characters close the record at 4445. New fields should take their width
        ''' from here.
        ''' </summary>
        <VBFixedString(34)> Public Otros_Vacio As String 'Tamaño fijo de la matriz
    End Structure

#End Region
End Module
