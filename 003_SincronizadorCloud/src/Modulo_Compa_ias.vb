Module Modulo_Compañias
#Region "COMPAÑIAS"
    ''' <summary>
    ''' Fields are laid out in declaration order: Companias01 (693 characters), then Companias02
    ''' (14800), 15493 in all.
    ''' </summary>
    Structure Companias_Completa_Estructura
        Dim Companias01 As Companias01_Estructura
        Dim Companias02 As Companias02_Estructura
    End Structure
    Structure Companias01_Estructura
        <VBFixedString(30)> Public Nombre As String
        <VBFixedString(40)> Public Direccion As String 'Tamaño fijo de la matriz
        <VBFixedString(30)> Public Poblacion As String 'Tamaño fijo de la matriz
        <VBFixedString(25)> Public Provincia As String 'Tamaño fijo de la matriz
        <VBFixedString(6)> Public CODIGO_POSTAL As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public Telefono As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public Fax As String 'Tamaño fijo de la matriz
        <VBFixedString(14)> Public CIF As String 'Tamaño fijo de la matriz
        <VBFixedString(40)> Public PERSONA_CONTACTO As String 'Tamaño fijo de la matriz
        <VBFixedString(419)> Public Observaciones As String 'Tamaño fijo de la matriz
        <VBFixedString(1)> Public Contabilidad As String 'Tamaño fijo de la matriz
        <VBFixedString(60)> Public E_Mail As String 'E_Mail
    End Structure
    Structure Companias02_Estructura
        <VBFixedString(1000)> Public Persona_de_Contacto As String 'Tamaño fijo de la matriz
        <VBFixedString(350)> Public Telefono As String 'Tamaño fijo de la matriz
        <VBFixedString(200)> Public Extension As String 'Tamaño fijo de la matriz
        <VBFixedString(350)> Public Movil As String 'Tamaño fijo de la matriz
        <VBFixedString(350)> Public Fax As String 'Tamaño fijo de la matriz
        <VBFixedString(1250)> Public E_Mail As String 'Tamaño fijo de la matriz
        <VBFixedString(1000)> Public Cargo As String 'Tamaño fijo de la matriz
        <VBFixedString(7500)> Public Observaciones As String 'Tamaño fijo de la matriz
        <VBFixedString(1250)> Public Departamento As String 'Tamaño fijo de la matriz
        <VBFixedString(1250)> Public Delegación As String 'Tamaño fijo de la matriz
        ''' <summary>
        ''' Codigo_Entidad_DGSFP and Denominacion_Entidad_DGSFP together take 100 characters.
        ''' </summary>
        <VBFixedString(6)> Public Codigo_Entidad_DGSFP As String 'Tamaño fijo de la matriz
        <VBFixedString(94)> Public Denominacion_Entidad_DGSFP As String 'Tamaño fijo de la matriz
        ''' <summary>
        ''' Vacio pads Companias02 to 14800. New fields should take their width from it so the
        ''' structure stays that size.
        ''' </summary>
        <VBFixedString(200)> Public Vacio As String 'Tamaño fijo de la matriz
    End Structure
#End Region

End Module
