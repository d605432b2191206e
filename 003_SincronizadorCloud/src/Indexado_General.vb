''' <summary>
''' Declares fixed-size record layouts for date and search data, each in a full form and a
''' single-entry _Short form. The full date structures hold Integer arrays marked VBFixedArray(999),
''' so each field has 1000 slots (indices 0 to 999), while each _Short counterpart holds one Integer
''' per field. Each full search structure holds one fixed-length string exactly 500 times as long as
''' its _Short version. The attributes set the sizes that the Visual Basic record file functions
''' such as FilePut and FileGet use; an array field still starts as Nothing until it is allocated.
''' </summary>
Module Indexado_General
#Region "ESTRUCTURAS CLIENTES Y POLIZAS BUSQUEDA"
    ''' <summary>
    ''' Each field gives 1000 Integers, 4000 bytes of data, so three fields make 12000 bytes per
    ''' record.
    ''' </summary>
    Structure Estructura_Fecha_Clientes
        <VBFixedArray(999)> Public FECHA_DE_ALTA() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Nacimiento() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_UltimaVisita() As Integer 'Tamaño fijo de la matriz
    End Structure
    ''' <summary>
    ''' Same three fields as Estructura_Fecha_Clientes, one Integer each, 12 bytes of data.
    ''' </summary>
    Structure Estructura_Fecha_Clientes_Short
        Public FECHA_DE_ALTA As Integer
        Public Fecha_de_Nacimiento As Integer
        Public Fecha_de_UltimaVisita As Integer
    End Structure
    ''' <summary>
    ''' Five arrays of 1000 Integers each, 5000 values per record.
    ''' </summary>
    Structure Estructura_Fecha_Polizas
        <VBFixedArray(999)> Public Fecha_de_Poliza() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Nacimiento() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Carnet_Conducir() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Vencimiento_Poliza() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Anulación() As Integer 'Tamaño fijo de la matriz
    End Structure
    ''' <summary>
    ''' One Integer for each of the five fields of Estructura_Fecha_Polizas.
    ''' </summary>
    Structure Estructura_Fecha_Polizas_Short
        Public Fecha_de_Poliza As Integer
        Public Fecha_de_Nacimiento As Integer
        Public Fecha_de_Carnet_Conducir As Integer
        Public Fecha_de_Vencimiento_Poliza As Integer
        Public Fecha_de_Anulación As Integer
    End Structure
#Region "RECIBOS"
    ''' <summary>
    ''' Five 1000-slot arrays, laid out like Estructura_Fecha_Polizas but with different field
    ''' names.
    ''' </summary>
    Structure Estructura_Fecha_Recibos
        <VBFixedArray(999)> Public Fecha_del_Efecto() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Pago_Cia() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Pago_SubAgente() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Cobro() As Integer 'Tamaño fijo de la matriz
        <VBFixedArray(999)> Public Fecha_de_Anulación() As Integer 'Tamaño fijo de la matriz
    End Structure
    ''' <summary>
    ''' Single-entry form of Estructura_Fecha_Recibos, one Integer per field.
    ''' </summary>
    Structure Estructura_Fecha_Recibos_Short
        Public Fecha_del_Efecto As Integer
        Public Fecha_de_Pago_Cia As Integer
        Public Fecha_de_Pago_SubAgente As Integer
        Public Fecha_de_Cobro As Integer
        Public Fecha_de_Anulación As Integer
    End Structure
#End Region
#Region "SINIESTROS"
    ''' <summary>
    ''' Only one array here, 1000 Integers.
    ''' </summary>
    Structure Estructura_Fecha_Siniestros
        <VBFixedArray(999)> Public Fecha_del_Siniestro() As Integer 'Tamaño fijo de la matriz
    End Structure
    Structure Estructura_Fecha_Siniestros_Short
        Public Fecha_del_Siniestro As Integer
    End Structure
#End Region
    ''' <summary>
    ''' 25000 characters is 500 × 50, the length of
    ''' Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short.Value, so 500 such values fit end to end.
    ''' </summary>
    Structure Estructura_BUSQUEDA_APELLIDOS_NOMBRE
        ''' <summary>
        ''' When the file functions write a VBFixedString field, a shorter value is padded with
        ''' spaces and a longer one is cut to this length.
        ''' </summary>
        <VBFixedString(25000)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short
        <VBFixedString(50)> Public Value As String
    End Structure
    ''' <summary>
    ''' 2000 = 500 × 4, the same 500-to-1 ratio as the surname search pair.
    ''' </summary>
    Structure Estructura_BUSQUEDA_CUMPLEAÑOS
        <VBFixedString(2000)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_CUMPLEAÑOS_Short
        <VBFixedString(4)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_MATRICULA
        <VBFixedString(5500)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_MATRICULA_Short
        <VBFixedString(11)> Public Value As String
    End Structure
    ''' <summary>
    ''' 6000 = 500 × 12; every remaining search pair in this module keeps the 500-to-1 ratio (5500 =
    ''' 500 × 11, 12500 = 500 × 25, 7500 = 500 × 15).
    ''' </summary>
    Structure Estructura_BUSQUEDA_NIF
        <VBFixedString(6000)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_NIF_Short
        <VBFixedString(12)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_NUMERO_RECIBO
        <VBFixedString(12500)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_NUMERO_RECIBO_Short
        <VBFixedString(25)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_POLIZA
        <VBFixedString(12500)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_POLIZA_Short
        <VBFixedString(25)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_REFERENCIA_PROPIA
        <VBFixedString(7500)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_REFERENCIA_PROPIA_Short
        <VBFixedString(15)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_VENCIMIENTO
        <VBFixedString(2000)> Public Value As String
    End Structure
    Structure Estructura_BUSQUEDA_VENCIMIENTO_Short
        <VBFixedString(4)> Public Value As String
    End Structure
#End Region
End Module
