' Stand-in for the vendor's data service Service1 of GarleMex (the server copy of each agency's
' records, which the synchroniser brings back), not the vendor's code. Its operations are added in
' Partial files beside this one; they keep the records here: one file a record,
' stubdata/LorleTor_<order>_<table>_<record number>.xml, the record as the program sent it.
Imports System.IO
Imports System.Xml.Serialization

<Servicio("/Servicio_Web_LorleTor/service1.asmx")>
Partial Public Class Datos_LorleTor

    Private Function Nombre(User As String, Tabla As String, Numero As Integer) As String
        Return Fichero("LorleTor_" & Trim(User) & "_" & Tabla & "_" & Numero & ".xml")
    End Function

    Protected Sub Guarda(Of T)(User As String, Tabla As String, Numero As Integer, Registro As T)
        Using Escritor As New StreamWriter(Nombre(User, Tabla, Numero))
            Call New XmlSerializer(GetType(T)).Serialize(Escritor, Registro)
        End Using
    End Sub

    Protected Sub Borra(User As String, Tabla As String, Numero As Integer)
        File.Delete(Nombre(User, Tabla, Numero))
    End Sub

    ' The order's records of a table, by record number.
    Protected Function Registros(Of T)(User As String, Tabla As String) As SortedDictionary(Of Integer, T)
        Dim Lista As New SortedDictionary(Of Integer, T)
        Dim Prefijo = "LorleTor_" & Trim(User) & "_" & Tabla & "_"
        For Each F In Directory.GetFiles(Fichero("."), Prefijo & "*.xml")
            Using Lector As New StreamReader(F)
                Lista(CInt(Path.GetFileNameWithoutExtension(F).Substring(Prefijo.Length))) = CType(New XmlSerializer(GetType(T)).Deserialize(Lector), T)
            End Using
        Next
        Return Lista
    End Function

End Class
