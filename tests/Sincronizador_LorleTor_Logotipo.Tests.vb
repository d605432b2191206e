' Part 004 (Sincronizador_LorleTor): Subir_Logotipo's supervisor gate, the company logo uploaded
' by FTP and deleted, and the progress window.
Imports System.IO
Imports G4 = Sincronizador_LorleTor.Variables_Globales

''' <summary>
''' xUnit runs the constructor before each test, so every test starts with order 00000401 and the
''' FTP domain set.
''' </summary>
Public Class Sincronizador_LorleTor_Logotipo
    Implements IDisposable

    ''' <summary>
    ''' LOGOTIPO.JPG in the order's FTP folder, where the upload and delete tests look.
    ''' </summary>
    Private ReadOnly Remoto As String = Path.Combine(Carpeta_FTP("00000401"), "LOGOTIPO.JPG")

    Public Sub New()
        G4.PEDIDO_NUMERO = "00000401"
        G4.DOMINIO_FTP = "ftp.localhost"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Sincronizador_LorleTor.Cambio_Claves))
    End Sub

    <Fact>
    Public Sub Solo_el_supervisor_o_la_clave_maestra_pasan()
        Carpeta_de_Prueba("004_supervisor")
        ' ana04 has profile OK and is refused. jefe04 has profile SU and gets past the gate, which
        ' hides Panel1.
        Lineas_Stub("Acceso_LorleTor_Usuarios.txt", "00000401|", "00000401|ana04|Ana4clave1||S|OK", "00000401|jefe04|Jefe4clave1||S|SU")
        Dim F As New Sincronizador_LorleTor.Subir_Logotipo
        F.Show()
        Using D As New Dialogos()
            F.Text_Usr.Text = "ana04"
            F.Text_Psw.Text = "Ana4clave1"
            F.Button1.PerformClick()
            ' The message ends with a space, and the comparison is exact.
            Assert.Equal({"Usted no está autorizado a acceder "}, D.Mensajes)
        End Using
        Assert.True(F.Panel1.Visible)
        F.Text_Usr.Text = "jefe04"
        F.Text_Psw.Text = "Jefe4clave1"
        F.Button1.PerformClick()
        Assert.False(F.Panel1.Visible)
        F.Hide()

        ' The order number with its master key opens the change of keys.
        Dim Cambio = Sincronizador_LorleTor.My.MyProject.Forms.Cambio_Claves
        Dim M As New Sincronizador_LorleTor.Subir_Logotipo
        M.Show()
        M.Text_Usr.Text = "00000401"
        M.Text_Psw.Text = Sincronizador_LorleTor.Funciones_Globales.Clave_OJO("00000401")
        M.Button1.PerformClick()
        Assert.True(Cambio.Visible)
        Assert.False(M.Visible)
        Cambio.Hide()
    End Sub

    <Fact>
    Public Sub El_logotipo_soltado_se_sube_por_FTP()
        Dim Carpeta = Carpeta_de_Prueba("004_subir")
        ' Any earlier remote logo is removed, so the byte comparison proves this upload.
        If File.Exists(Remoto) Then File.Delete(Remoto)
        Dim Logo = Path.Combine(Carpeta, "logo.jpg")
        File.Copy(Path.Combine(Raiz, "art", "blank.png"), Logo)
        Dim F As New Sincronizador_LorleTor.Subir_Logotipo
        F.Show()
        F.Panel1.Visible = False
        ' After the drop, the file is copied both to the FTP folder and to the local folder, and
        ' the form hides.
        Evento(F.PictureBox1, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {Logo}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        Assert.Equal(File.ReadAllBytes(Logo), File.ReadAllBytes(Remoto))
        Assert.Equal(File.ReadAllBytes(Logo), File.ReadAllBytes("C:\LorleTorCloud\LOGOTIPO.JPG"))
        Assert.False(F.Visible)
    End Sub

    <Fact>
    Public Sub Eliminar_Logotipo_lo_borra_aqui_y_en_el_FTP()
        Carpeta_de_Prueba("004_borrar")
        ' Overwrite is allowed because an earlier test may have left the remote logo in place.
        File.Copy(Path.Combine(Raiz, "art", "blank.png"), Remoto, True)
        File.Copy(Path.Combine(Raiz, "art", "blank.png"), "C:\LorleTorCloud\LOGOTIPO.JPG")
        Dim F As New Sincronizador_LorleTor.Subir_Logotipo
        F.Show()
        F.Panel1.Visible = False
        ' The confirmation is answered Yes, so both copies are deleted and the form hides.
        Using D As New Dialogos(DialogResult.Yes)
            F.Button2.PerformClick()
        End Using
        Assert.False(File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG"))
        Assert.False(File.Exists(Remoto))
        Assert.False(F.Visible)
    End Sub

    <Fact>
    Public Sub La_ventana_de_progreso_se_abre_arriba_a_la_izquierda()
        ' ProcesandoRegistros opens at 0,0 with its progress bar title shown.
        Dim F As New Sincronizador_LorleTor.ProcesandoRegistros
        F.Show()
        Assert.Equal(New Point(0, 0), F.Location)
        Assert.True(F.ProgressBarControl1.Properties.ShowTitle)
        F.Hide()
    End Sub

End Class
