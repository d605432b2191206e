''' <summary>
''' Declares Integer counters for the last number issued for each of six kinds of reference. It also
''' declares lookup structures that hold either 500 Integers or a single Integer for each of the
''' same six kinds.
''' </summary>
Module Referencias_de_Busquedas


    ''' <summary>
    ''' Each counter is a 32-bit Integer, so it tops out at 2,147,483,647. Adding past that raises
    ''' OverflowException under Visual Basic's default checked arithmetic.
    ''' </summary>
    Public Structure Estructura_ULTIMA_REFERENCIA
        Dim Numero_Cliente As Integer
        Dim Numero_Poliza As Integer
        Dim Numero_Recibo As Integer
        Dim Numero_Siniestro As Integer
        Dim Numero_Propuesta As Integer
        Dim Numero_Extorno As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Polizas
        ''' <summary>
        ''' VBFixedArray(499) gives bounds 0 to 499, which is 500 elements or 2000 bytes when
        ''' written. The array is Nothing until it is sized, for example with ReDim Polizas(499).
        ''' </summary>
        <VBFixedArray(499)> Dim Polizas() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Polizas_Short
        ''' <summary>
        ''' Holds one Integer, 4 bytes per record, instead of the 500-element array.
        ''' </summary>
        Dim Polizas As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Recibos
        <VBFixedArray(499)> Dim Recibos() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Recibos_Short
        Dim Recibos As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Clientes
        <VBFixedArray(499)> Dim Clientes() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Clientes_Short
        Dim Clientes As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Siniestros
        <VBFixedArray(499)> Dim Siniestros() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Siniestros_Short
        Dim Siniestros As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Extornos
        <VBFixedArray(499)> Dim Extornos() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Extornos_Short
        Dim Extornos As Integer
    End Structure

    Public Structure Estructura_Busqueda_REFERENCIAS_Propuestas
        <VBFixedArray(499)> Dim Propuestas() As Integer
    End Structure
    Public Structure Estructura_Busqueda_REFERENCIAS_Propuestas_Short
        Dim Propuestas As Integer
    End Structure
End Module
