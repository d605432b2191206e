''' <summary>
''' Declares the owner record as a fixed-width layout of text fields for the Visual Basic
''' random-access file functions, 544 characters in all.
''' </summary>
Module Modulo_Propietarios
    Public Structure Estructura_Propietario01
        <VBFixedString(8)> Dim REFERENCIA As String
        <VBFixedString(50)> Dim Nombre_Apellidos As String
        <VBFixedString(12)> Dim Nif As String
        <VBFixedString(50)> Dim Dirección As String
        <VBFixedString(40)> Dim Población As String
        <VBFixedString(40)> Dim Provincia As String
        <VBFixedString(10)> Dim Codigo_Postal As String
        <VBFixedString(20)> Dim Teléfono As String
        <VBFixedString(20)> Dim Fax As String
        <VBFixedString(20)> Dim Movil As String
        <VBFixedString(50)> Dim E_Mail As String
        ''' <summary>
        ''' The five Cuenta_Corriente parts are 4, 4, 4, 2 and 10 characters. Joined in order, they
        ''' make 24 characters, the width of CuentaCorriente in Estructura_Salud.
        ''' </summary>
        <VBFixedString(4)> Dim Cuenta_Corriente_IVAN As String
        <VBFixedString(4)> Dim Cuenta_Corriente_Entidad As String
        <VBFixedString(4)> Dim Cuenta_Corriente_Sucursal As String
        <VBFixedString(2)> Dim Cuenta_Corriente_DC As String
        <VBFixedString(10)> Dim Cuenta_Corriente_Cuenta As String
        <VBFixedString(6)> Dim NOTAS As String
        <VBFixedString(3)> Dim BORRADO As String
        <VBFixedString(2)> Dim Aviso_SiNo As String
        <VBFixedString(10)> Dim Aviso_Fecha As String
        <VBFixedString(5)> Dim Aviso_Hora As String
        <VBFixedString(100)> Dim Aviso_Texto As String
        ''' <summary>
        ''' Filler at the end of the record; shrinking it for a new field keeps the total at 544.
        ''' </summary>
        <VBFixedString(74)> Dim Vacio As String
    End Structure
End Module
