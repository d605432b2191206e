''' <summary>
''' Fixed-width record layouts for sub-agent data, split into three blocks that
''' SubAgentes_Completa_Estructura joins in the order 01, 02, 03. Each VBFixedString width sets how
''' many characters a field takes when the structure is read or written as a record with the VB file
''' functions. Changing a width or the field order therefore shifts every later field.
''' </summary>
Module Modulo_SubAgentes

    Public Structure SubAgentes02_Estructura
        ''' <summary>
        ''' This single field holds 30000 characters, far more than the other two blocks together.
        ''' </summary>
        <VBFixedString(30000)> Public PORCEN_NEW2 As String
    End Structure

    Public Structure SubAgentes01_Estructura
        ''' <summary>
        ''' The widths in this block add up to 247 characters.
        ''' </summary>
        <VBFixedString(5)> Public Numero As String
        <VBFixedString(30)> Public Apellidos As String
        <VBFixedString(15)> Public Nombre As String
        <VBFixedString(30)> Public Direccion As String
        <VBFixedString(20)> Public Poblacion As String
        <VBFixedString(5)> Public CODIGO_POSTAL As String
        <VBFixedString(9)> Public TELEFONO_SC As String
        <VBFixedString(9)> Public TELEFONO_OFI As String
        <VBFixedString(12)> Public Movil As String
        <VBFixedString(9)> Public Fax As String
        <VBFixedString(1)> Public CN As String
        <VBFixedString(12)> Public Nif As String
        <VBFixedString(5)> Public IRPF As String
        <VBFixedString(25)> Public Provincia As String
        <VBFixedString(60)> Public PORCEN As String
    End Structure

    Public Structure SubAgentes03_Estructura

        ''' <summary>
        ''' The widths in this block add up to 666 characters, and 377 of them are in SIN_UTILIZAR.
        ''' </summary>
        <VBFixedString(8)> Public FECHA_DE_ALTA As String
        <VBFixedString(8)> Public FECHA_DE_BAJA As String
        <VBFixedString(150)> Public FORMACION_RECIBIDA As String
        <VBFixedString(50)> Public E_Mail As String
        <VBFixedString(50)> Public Tipo_de_Mediador As String
        <VBFixedString(1)> Public Entidad_SubAgente As String
        <VBFixedString(1)> Public Es_SubAgente As String
        <VBFixedString(5)> Public Old_Clave_Autorizacion As String
        <VBFixedString(1)> Public Colaborador_Declarado As String
        <VBFixedString(12)> Public Nueva_Clave_Autorizacion As String
        <VBFixedString(3)> Public BORRADO As String
        <VBFixedString(377)> Public SIN_UTILIZAR As String


    End Structure
    ''' <summary>
    ''' As one record, the three blocks take 247 + 30000 + 666 = 30913 characters.
    ''' </summary>
    Public Structure SubAgentes_Completa_Estructura
        Public SubAgentes01 As SubAgentes01_Estructura
        Public SubAgentes02 As SubAgentes02_Estructura
        Public SubAgentes03 As SubAgentes03_Estructura
    End Structure


End Module
