''' <summary>
''' Record layouts holding Integer references for Clientes, Polizas, Recibos, Siniestros, Extornos
''' and Propuestas. Each of these has a Short form with one Integer and a full form with a fixed
''' array of Integers. Estructura_ULTIMA_REFERENCIA keeps one Integer for each of the six.
''' </summary>
Module Referencias_de_Busquedas

    Public Structure Estructura_Busqueda_REFERENCIAS_Clientes_Short
        Public Clientes As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Clientes
        ''' <summary>
        ''' VBFixedArray(499) gives bounds 0 to 499, so a record holds 500 Integers, or 2000 bytes.
        ''' The same holds for the other five full structures.
        ''' </summary>
        <VBFixedArray(499)> Public Clientes() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Polizas_Short
        Public Polizas As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Polizas
        <VBFixedArray(499)> Public Polizas() As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Recibos_Short
        Public Recibos As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Recibos
        <VBFixedArray(499)> Public Recibos() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Siniestros_Short
        Public Siniestros As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Siniestros
        <VBFixedArray(499)> Public Siniestros() As Integer
    End Structure




    Public Structure Estructura_Busqueda_REFERENCIAS_Extornos_Short
        Public Extornos As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Extornos
        <VBFixedArray(499)> Public Extornos() As Integer
    End Structure


    Public Structure Estructura_Busqueda_REFERENCIAS_Propuestas_Short
        Public Propuestas As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Propuestas
        <VBFixedArray(499)> Public Propuestas() As Integer
    End Structure


    Public Structure Estructura_ULTIMA_REFERENCIA

        ''' <summary>
        ''' The field order fixes the layout of this record: six 4-byte Integers, 24 bytes in all.
        ''' </summary>
        Public Numero_Cliente As Integer
        Public Numero_Poliza As Integer
        Public Numero_Recibo As Integer
        Public Numero_Siniestro As Integer
        Public Numero_Propuesta As Integer
        Public Numero_Extorno As Integer


    End Structure

End Module
