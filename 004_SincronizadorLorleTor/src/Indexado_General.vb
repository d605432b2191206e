''' <summary>
''' Declares fixed-width layouts for search keys and date columns. Each search key has a Short form
''' that holds one value and a long form whose VBFixedString width is exactly 500 times the Short
''' width. Each date group has an array form with 1000 Integers per column and a Short form with one
''' Integer per column. The two forms use the same field names.
''' </summary>
Module Indexado_General

    ' *******************************************************************************************************************************
    ' ESTRUCTURAS E INDEXACION 
    ' *******************************************************************************************************************************

    Structure Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short
        ''' <summary>
        ''' VBFixedString only takes effect in Visual Basic record file I/O such as FilePut and
        ''' FileGet, which pad or cut the string to 50 characters; an assignment in memory keeps
        ''' whatever length it is given.
        ''' </summary>
        <VBFixedString(50)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_APELLIDOS_NOMBRE
        ''' <summary>
        ''' 25000 = 500 × 50, so exactly 500 values of the Short width above fit end to end.
        ''' </summary>
        <VBFixedString(25000)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_NIF_Short
        <VBFixedString(12)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_NIF
        ''' <summary>
        ''' 6000 = 500 × 12, and every long and Short pair here keeps that 500-to-1 ratio: for
        ''' example 2000 = 500 × 4 for the dates, 5500 = 500 × 11 and 12500 = 500 × 25.
        ''' </summary>
        <VBFixedString(6000)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_VENCIMIENTO_Short
        <VBFixedString(4)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_VENCIMIENTO
        <VBFixedString(2000)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_CUMPLEAÑOS_Short
        <VBFixedString(4)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_CUMPLEAÑOS
        <VBFixedString(2000)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_MATRICULA_Short
        <VBFixedString(11)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_MATRICULA
        <VBFixedString(5500)> Dim Value As String
    End Structure


    Structure Estructura_BUSQUEDA_POLIZA_Short
        <VBFixedString(25)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_POLIZA
        <VBFixedString(12500)> Dim Value As String
    End Structure


    Structure Estructura_BUSQUEDA_NUMERO_RECIBO_Short
        <VBFixedString(25)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_NUMERO_RECIBO
        <VBFixedString(12500)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_REFERENCIA_PROPIA_Short
        <VBFixedString(15)> Dim Value As String
    End Structure

    Structure Estructura_BUSQUEDA_REFERENCIA_PROPIA
        <VBFixedString(7500)> Dim Value As String
    End Structure


    Structure Estructura_Fecha_Clientes
        ''' <summary>
        ''' VBFixedArray(999) sets the upper bound, giving 1000 elements at indices 0 to 999. It
        ''' only fixes the size for record I/O, so the array stays Nothing until it is allocated
        ''' with ReDim.
        ''' </summary>
        <VBFixedArray(999)> Dim FECHA_DE_ALTA() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Nacimiento() As Integer
        <VBFixedArray(999)> Dim Fecha_de_UltimaVisita() As Integer
    End Structure

    Structure Estructura_Fecha_Polizas
        <VBFixedArray(999)> Dim Fecha_de_Poliza() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Nacimiento() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Carnet_Conducir() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Vencimiento_Poliza() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Anulación() As Integer
    End Structure

    Structure Estructura_Fecha_Recibos
        <VBFixedArray(999)> Dim Fecha_del_Efecto() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Pago_Cia() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Pago_SubAgente() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Cobro() As Integer
        <VBFixedArray(999)> Dim Fecha_de_Anulación() As Integer
    End Structure

    Structure Estructura_Fecha_Siniestros
        <VBFixedArray(999)> Dim Fecha_del_Siniestro() As Integer
    End Structure


    Structure Estructura_Fecha_Clientes_Short
        ''' <summary>
        ''' Holds one Integer per date column, mirroring Estructura_Fecha_Clientes field by field
        ''' but without the 1000-element arrays.
        ''' </summary>
        Dim FECHA_DE_ALTA As Integer
        Dim Fecha_de_Nacimiento As Integer
        Dim Fecha_de_UltimaVisita As Integer
    End Structure

    Structure Estructura_Fecha_Polizas_Short
        Dim Fecha_de_Poliza As Integer
        Dim Fecha_de_Nacimiento As Integer
        Dim Fecha_de_Carnet_Conducir As Integer
        Dim Fecha_de_Vencimiento_Poliza As Integer
        Dim Fecha_de_Anulación As Integer
    End Structure

    Structure Estructura_Fecha_Recibos_Short
        Dim Fecha_del_Efecto As Integer
        Dim Fecha_de_Pago_Cia As Integer
        Dim Fecha_de_Pago_SubAgente As Integer
        Dim Fecha_de_Cobro As Integer
        Dim Fecha_de_Anulación As Integer
    End Structure

    Structure Estructura_Fecha_Siniestros_Short
        Dim Fecha_del_Siniestro As Integer
    End Structure

End Module
