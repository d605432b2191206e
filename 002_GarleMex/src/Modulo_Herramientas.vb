''' <summary>
''' Declares fixed-width record layouts for bank, e-mail configuration and agency data, plus two
''' shared flags and a routine that downloads a template over FTP. VBFixedString widths give each
''' record a constant size. The download builds its remote path from PEDIDO_NUMERO and the document
''' name, and saves the file under the same name in a folder below Ruta.
''' </summary>
Module Modulo_Herramientas

    Structure Estructura_Bancos
        <VBFixedString(100)> Dim Nombre_Banco As String
        <VBFixedString(100)> Dim Sucursal_Banco As String
        <VBFixedString(100)> Dim Director_Nombre As String
        <VBFixedString(100)> Dim Persona_de_Contacto_Nombre As String
        <VBFixedString(100)> Dim Direccion As String
        <VBFixedString(50)> Dim Poblacion As String
        <VBFixedString(50)> Dim Provincia As String
        <VBFixedString(10)> Dim CodigoPostal As String
        <VBFixedString(30)> Dim Telefonos As String
        <VBFixedString(30)> Dim Movil As String
        <VBFixedString(30)> Dim Fax As String
        <VBFixedString(100)> Dim Email As String
        ''' <summary>
        ''' Vacio pads the bank record to 1300 characters: 5×100 + 2×50 + 10 + 3×30 + 100 + 500.
        ''' </summary>
        <VBFixedString(500)> Dim Vacio As String
    End Structure
    Public EMail_Por_Defecto As Boolean = True

    Structure Estructura_ConfiguracionEMail
        <VBFixedString(50)> Dim Dominio As String
        <VBFixedString(50)> Dim Cuenta As String
        <VBFixedString(50)> Dim Usr As String
        <VBFixedString(48)> Dim Psw As String
        <VBFixedString(2)> Dim PorDefecto As String
        <VBFixedString(2)> Dim Utilizar As String
    End Structure

    Structure Estructura_Inmobiliaria_Datos
        <VBFixedString(100)> Dim Nombre As String
        <VBFixedString(100)> Dim Direccion As String
        <VBFixedString(50)> Dim Poblacion As String
        <VBFixedString(50)> Dim Provincia As String
        <VBFixedString(10)> Dim CodigoPostal As String
        <VBFixedString(30)> Dim Telefonos As String
        <VBFixedString(30)> Dim Movil As String
        <VBFixedString(30)> Dim Fax As String
        <VBFixedString(100)> Dim Email As String
        <VBFixedString(2)> Dim Referencia_Inmobiliaria_Automática As String
        <VBFixedString(20)> Dim CIF As String
        ''' <summary>
        ''' Vacio pads the agency record to 1000 characters: 100+100+50+50+10+90+100+2+20+478.
        ''' </summary>
        <VBFixedString(478)> Dim Vacio As String
    End Structure
    Public Reanudar_DESCARGA As Boolean

    ''' <summary>
    ''' Brings one of the agency's templates (FTP /order/Contratos_Documentos/name) into
    ''' Contratos_Documentos_Inmobiliaria, where the document editor opens it.
    ''' </summary>
    Public Sub Descarga_TipoDocumento_Inmobiliaria(ByVal Nombre_Documento As String)
        ' Ruta is joined with no separator, so it must already end in one.
        Dim Carpeta As String = Ruta & "Contratos_Documentos_Inmobiliaria"
        Dim client As New Rebex.Net.Ftp()

        ' The folder must exist before GetFile writes into it.
        If Not System.IO.Directory.Exists(Carpeta) Then System.IO.Directory.CreateDirectory(Carpeta)
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("FTP_USER", "FTP_PASSWORD")
            ' Binary mode keeps the document's bytes unchanged.
            client.TransferType = Rebex.Net.FtpTransferType.Binary
            ' Example: PEDIDO_NUMERO 123 and "Contrato.doc" fetch
            ' "/123/Contratos_Documentos/Contrato.doc" into Carpeta\Contrato.doc.
            client.GetFile("/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & Nombre_Documento, Carpeta & "\" & Nombre_Documento)
        Catch ex As Rebex.Net.FtpException
            MsgBox("No se ha podido descargar el Documento " & Nombre_Documento & " del Servidor Cloud", MsgBoxStyle.Information, "Documento no Descargado")
        End Try
        ' Runs after a finished transfer or a handled FTP error.
        client.Disconnect()
    End Sub

End Module
