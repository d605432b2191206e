Module Modulo_Propietarios
    '---------------------------------------------------------------------------------------
    ' ESTRUCTURA PRINCIPAL DONDE SE GUARDA LOS DATOS IDENTIFICATIVOS DEL PROPIETARIO ACTUAL
    '---------------------------------------------------------------------------------------
#Region "Estructura: [ Estructura_Propietario01 ]"
    ''' <summary>
    ''' Estructura para guardar y recupera datos de la tabla de propietario
    ''' </summary>
    Structure Estructura_Propietario01

        <VBFixedString(8)> Dim REFERENCIA As String                              ' 0-   Codigo ( Estado: Ok )
        <VBFixedString(50)> Dim Nombre_Apellidos As String                       ' 2-   Nombre
        <VBFixedString(12)> Dim Nif As String                                    ' 3-   "NumeroDocumento"
        <VBFixedString(50)> Dim Dirección As String                              ' 4-   Domilicio "Calle"
        <VBFixedString(40)> Dim Población As String                              ' 5-   Domilicio "Poblacion"
        <VBFixedString(40)> Dim Provincia As String                              ' 6-   Domilicio "Provincia"
        <VBFixedString(10)> Dim Codigo_Postal As String                          ' 7-   Domilicio "CodigoPostal"
        <VBFixedString(20)> Dim Teléfono As String                               ' 8-  Telefono
        <VBFixedString(20)> Dim Fax As String                                    ' 9-  Fax
        <VBFixedString(20)> Dim Movil As String                                  ' 10-   Movil
        <VBFixedString(50)> Dim E_Mail As String                                 ' 11-   eMail_1
        ''' <summary>
        ''' The five account parts are 4+4+4+2+10 = 24 characters, written in this order. Join them
        ''' in the same order to rebuild the whole account.
        ''' </summary>
        <VBFixedString(4)> Dim Cuenta_Corriente_IVAN As String                   ' 12.a-  "CuentaBancaria" IVAN
        <VBFixedString(4)> Dim Cuenta_Corriente_Entidad As String                ' 12.b-  "CuentaBancaria" ENTIDAD
        <VBFixedString(4)> Dim Cuenta_Corriente_Sucursal As String               ' 12.c    "CuentaBancaria" SUCURSAL
        <VBFixedString(2)> Dim Cuenta_Corriente_DC As String                     ' 12.c    "CuentaBancaria"
        <VBFixedString(10)> Dim Cuenta_Corriente_Cuenta As String                ' 12.c    "CuentaBancaria" CUENTA
        <VBFixedString(6)> Dim NOTAS As String                                   ' 19-   Notas
        <VBFixedString(3)> Dim BORRADO As String                                 ' 25-   Borrados

        ''' <summary>
        ''' New fields must come out of these 191 characters so the record stays at 544 and existing
        ''' files still line up.
        ''' </summary>
        <VBFixedString(191)> Dim Vacio As String                                 ' Reserva para futuras ampliacions

    End Structure
#End Region

End Module
