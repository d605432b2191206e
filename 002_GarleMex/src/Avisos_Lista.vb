''' <summary>
''' The alerts of the day, which the menu (its alerts tile and its timer) and Gestion_Herramientas
''' open: the alerts that the client, owner and property cards save, due today or before and not
''' yet turned off on their card, the oldest first.
''' </summary>
Public Class Avisos_Lista

    Private Sub Avisos_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Table As New DataTable
        Dim De As New Dictionary(Of String, String) From {{"CL", "Cliente"}, {"PR", "Propietario"}, {"IN", "Inmueble"}}

        For Each Campo In {"Fecha", "Hora", "De", "Nombre", "Texto"}
            Table.Columns.Add(Campo, GetType(String))
        Next
        For Each Aviso In Citas_de_Visitas_y_Avisos()
            If Aviso.Subject.Trim = "Aviso" And Aviso.StartTime.Date <= Today Then
                Table.Rows.Add(Aviso.StartTime.ToString("dd/MM/yyyy"), If(Aviso.AllDay, "", Aviso.StartTime.ToString("HH:mm")), De(Aviso.EventType.Trim), Aviso.ContactInfo.Trim, Aviso.Description.Trim)
            End If
        Next

        GridControl_Avisos.DataSource = Table
        GridView1.ViewCaption = GridView1.RowCount.ToString & " Avisos"
    End Sub

    Private Sub Button_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cerrar.Click
        Close()
    End Sub

End Class
