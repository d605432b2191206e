' Tests of 001 (Envio de SMS) through its own forms: Envio_SMS as the program starts it (the
' default instance), its handlers, and what the stand-ins keep (account, templates, the SMS the
' gateway was given). The data files are written from 001's own record structures.
Imports System.IO
Imports System.Reflection
Imports Envio_de_SMS_LorleTor
Imports Envio_de_SMS_LorleTor.Modulo_Clientes
Imports Envio_de_SMS_LorleTor.Modulo_Propietarios
Imports Envio_de_SMS_LorleTor.Variables_SMS

''' <summary>
''' Each test runs on a new instance, and xunit calls Dispose after it. The tests share the files in
''' Datos_Stubs and run one at a time, so each test rewrites what it reads in Preparar.
''' </summary>
Public Class Envio_SMS_Pruebas
    Implements IDisposable

    ''' <summary>
    ''' The order number also names the customer in every service file: SMS_Cuenta_00000101.txt, its
    ''' .log and SMS_Modelos_00000101_D.xml.
    ''' </summary>
    Private Const CLIENTE As String = "00000101"
    ''' <summary>
    ''' The gateway only appends to this file, and nothing here clears it. Tests therefore count its
    ''' lines first (Hay) and then read only the lines added after that (Nuevos).
    ''' </summary>
    Private ReadOnly Enviados As String = Path.Combine(Datos_Stubs, "MundoSMS_Enviados.txt")

    ' The account is left unpaid, as a start that shares it finds it.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the forms disposes the default Envio_SMS instance, so the next test's
        ' My.Forms.Envio_SMS is a new form that runs its Load again.
        Cerrar_Formularios(GetType(Envio_SMS))
        Dim Cuenta = Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".txt")
        ' Only the Pagado line changes; Saldo and the other keys stay. When no account was
        ' written, nothing is done.
        If File.Exists(Cuenta) Then File.WriteAllText(Cuenta, File.ReadAllText(Cuenta).Replace("Pagado=SI", "Pagado=NO"))
    End Sub

    ' A fresh run folder, the customer's SMS account in the stand-in (Nothing: none) and no
    ' templates; the recipient list and its data files when given.
    Private Sub Preparar(nombre As String, cuenta As String, Optional tipo As String = Nothing, Optional numeros() As String = Nothing)
        Carpeta_de_Prueba(nombre)
        Dim Fichero = Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".txt")
        ' File.Delete does not throw for a missing file, so a test that starts with no account or
        ' templates needs no check first.
        File.Delete(Fichero)
        File.Delete(Path.Combine(Datos_Stubs, "SMS_Modelos_" & CLIENTE & "_D.xml"))
        File.Delete(Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".log"))
        ' ";" stands for the line break. For example, "Confirma=SI;Saldo=30" becomes two key=value
        ' lines, which SMS_Control splits at the first "=".
        If cuenta IsNot Nothing Then File.WriteAllText(Fichero, cuenta.Replace(";", vbLf))
        ' Without a type no data file is written. When a type is given, numeros must be given too,
        ' or the Select below fails.
        If tipo Is Nothing Then Exit Sub

        ' The mobiles are written with spaces and dashes. The list shows them as digits only, and
        ' client 2 has none.
        Escribir_Registros("Clientes01.dat", 1, Cli("GARCIA LOPEZ, ANA", "600 111 222"), Cli("PEREZ RUIZ, JUAN", ""), Cli("ALONSO DIAZ, EVA", "611-222-333"))
        Escribir_Registros("Propietarios01.dat", 1, Pro("ZAPATA GIL, LUIS", "622333444", "C/ Sol 2"), Pro("BENITEZ MORA, ROSA", "633444555", "C/ Mayor 1"))
        ' The path holds a "\", so it is used as given and not put under C:\LorleTorCloud\Data.
        ' Each entry is numbered from record 1.
        Escribir_Registros("C:\LorleTorCloud\Envio_SMS\Lista_SMS.Dat", 1, numeros.Select(Function(n) New Lista_SMS_Estructura With {.Numero = n, .Typo = tipo}).ToArray())
    End Sub

    Private Function Cli(nombre As String, movil As String) As Estructura_Clientes01
        Return New Estructura_Clientes01 With {.Nombre_Apellidos = nombre, .Movil = movil}
    End Function

    Private Function Pro(nombre As String, movil As String, direccion As String) As Estructura_Propietario01
        Return New Estructura_Propietario01 With {.Nombre_Apellidos = nombre, .Movil = movil, .Dirección = direccion}
    End Function

    ' Starts Envio_SMS as the program does, waits for its recipient list, then sets the order
    ' number that a licence would give (none ships).
    Private Function Arrancar(Optional filas As Integer = 0) As Envio_SMS
        Dim F = Envio_de_SMS_LorleTor.My.MyProject.Forms.Envio_SMS
        F.Show()
        ' Fails after the default 5 seconds unless the list has the expected rows and Timer1 has
        ' stopped.
        Assert.True(Esperar(Function() F.ListView1.Items.Count = filas AndAlso Not F.Timer1.Enabled))
        ' These are set only after Load, so Load itself saw a blank order number.
        ' Revisa_Los_SMS_Disponibles then reads the balance again for this customer.
        Variables_Globales.PEDIDO_NUMERO = CLIENTE
        Variables_Globales.CLAVE_PEDIDO = Funciones_Globales.Clave_OJO(CLIENTE)
        F.Revisa_Los_SMS_Disponibles()
        Return F
    End Function

    Private Function Nuevos(antes As Integer) As String()
        ' Drops the id and its tab. For example, "7<tab>600111222<tab>LorleTor<tab>Hola" becomes
        ' "600111222<tab>LorleTor<tab>Hola".
        Return If(File.Exists(Enviados), File.ReadAllLines(Enviados).Skip(antes).Select(Function(L) L.Substring(L.IndexOf(vbTab) + 1)).ToArray(), {})
    End Function

    Private Function Hay() As Integer
        Return If(File.Exists(Enviados), File.ReadAllLines(Enviados).Length, 0)
    End Function

    ''' <summary>
    ''' Reads the balance from the account file itself, not from the form. Substring(6) skips
    ''' "Saldo=".
    ''' </summary>
    Private Function Saldo() As String
        Return File.ReadAllLines(Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".txt")).First(Function(L) L.StartsWith("Saldo=")).Substring(6)
    End Function

    <Fact>
    Public Sub Arranque_sin_licencia_no_tiene_numero_ni_SMS()
        Preparar("Envio_SMS_Arranque", Nothing)
        Dim F = Envio_de_SMS_LorleTor.My.MyProject.Forms.Envio_SMS
        F.Show()
        ' With a blank order number the title ends with an empty number and the account check
        ' answers NO EXISTE.
        Assert.EndsWith("Num. Cliente: ", F.Text)
        Assert.Equal("http://localhost/Servicio_Web_LorleTor/Service_SMS.asmx", Variables_Globales.URL_Servicios_SMS)
        Assert.Equal("NO EXISTE", Variables_Globales.Cliente_Alta)
        Assert.Equal("SMS Disponibles 0", F.Label_SMS_Disponibles.Text)
        Assert.Equal(Color.Red, F.Label_SMS_tenemos.ForeColor)
        Assert.Equal(1, F.ListView2.Items.Count)
        ' SMS_Control refuses a blank customer, so no account file with an empty name may appear.
        Assert.False(File.Exists(Path.Combine(Datos_Stubs, "SMS_Cuenta_.txt")))
    End Sub

    <Fact>
    Public Sub Carga_la_lista_de_clientes_seleccion_cuenta_y_orden()
        ' The client's number is the entry's first six characters, whatever the owner's part holds.
        Preparar("Envio_SMS_Lista", Nothing, "CLIENTE", {"3", "1", "00000201"})
        ' After the default name sort the rows are ALONSO (3), GARCIA (1) and PEREZ, whose entry
        ' "00000201" gives "000002", that is client 2.
        Dim F = Arrancar(3)
        Assert.Equal({"ALONSO DIAZ, EVA", "GARCIA LOPEZ, ANA", "PEREZ RUIZ, JUAN"}, F.ListView1.Items.Cast(Of ListViewItem).Select(Function(R) R.Text))
        Assert.Equal({"611222333", "600111222", ""}, F.ListView1.Items.Cast(Of ListViewItem).Select(Function(R) R.SubItems(1).Text))
        Assert.Equal({"3", "1", "2"}, F.ListView1.Items.Cast(Of ListViewItem).Select(Function(R) R.SubItems(3).Text))

        ' Only the two rows with a mobile are selected, and the button's text changes to undo the
        ' selection.
        F.Button4.PerformClick()
        Assert.Equal(2, F.ListView1.SelectedItems.Count)
        Assert.Equal("Seleccionados 2", F.Label_Seleccionados.Text)
        Assert.Equal(Color.Red, F.Label_Seleccionados.ForeColor)
        Assert.Equal("Quitar Selección", F.Button4.Text)
        F.Button4.PerformClick()
        Assert.Equal(0, F.ListView1.SelectedItems.Count)
        Assert.Equal("Seleccionados 0", F.Label_Seleccionados.Text)

        ' The first click on the name column switches to descending order, so PEREZ comes first.
        Llamar(F, "ListView1_ColumnClick", New ColumnClickEventArgs(0))
        Assert.Equal(SortOrder.Descending, F.ListView1.Sorting)
        Assert.Equal("PEREZ RUIZ, JUAN", F.ListView1.Items(0).Text)
    End Sub

    <Fact>
    Public Sub Envia_al_numero_escrito_y_descuenta_el_SMS()
        Preparar("Envio_SMS_Numero", "Confirma=SI;Saldo=30;Bienvenida=SI;Paquete=;Pagado=NO")
        Dim F = Arrancar()
        Dim Antes = Hay()
        F.TextBox_DE.Text = "LorleTor"
        F.TextBox_AL.Text = "600111222"
        F.TextBox_Mensaje_SMS.Text = "Hola"
        ' The balance goes from 30 to 29, and the SMS is written both to the gateway file and to
        ' the account's log.
        F.Button_ENVIA_SMS.PerformClick()
        Assert.Equal({"600111222" & vbTab & "LorleTor" & vbTab & "Hola"}, Nuevos(Antes))
        Assert.Equal("OK", F.Label_Resultado.Text)
        Assert.Equal("29", F.Label_SMS_tenemos.Text)
        Assert.Contains(vbTab & "600111222" & vbTab & "Hola", File.ReadAllText(Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".log")))

        ' No number, then no text: the gateway's refusals, nothing sent nor paid.
        F.TextBox_AL.Text = ""
        ' An empty number gets gateway status 2. Its message is shown, and the gateway writes
        ' nothing.
        F.Button_ENVIA_SMS.PerformClick()
        Assert.Equal("Número u Operadora no Válida", F.Label_Resultado.Text)
        F.TextBox_AL.Text = "600111222"
        F.TextBox_Mensaje_SMS.Text = ""
        ' An empty text gets status 5. Since only status 0 is written, there is still one new line
        ' and the balance stays at 29.
        F.Button_ENVIA_SMS.PerformClick()
        Assert.Equal(Color.Red, F.Label_Resultado.ForeColor)
        Assert.Equal(1, Nuevos(Antes).Length)
        Assert.Equal("29", Saldo())
    End Sub

    <Fact>
    Public Sub Envia_a_los_clientes_seleccionados_tras_confirmar()
        Preparar("Envio_SMS_Clientes", "Confirma=SI;Saldo=30;Bienvenida=SI;Paquete=;Pagado=NO", "CLIENTE", {"3", "1", "2"})
        Dim F = Arrancar(3)
        Dim Antes = Hay()
        F.TextBox_DE.Text = "LorleTor"
        F.TextBox_Mensaje_SMS.Text = "Oferta"
        F.CheckBox1.Checked = True
        F.ListView1.Items(0).Selected = True
        F.ListView1.Items(1).Selected = True
        ' The queued answers go to the message boxes in order, Yes then No. Using stops the
        ' Dialogos timer once the click returns.
        Using D As New Dialogos(DialogResult.Yes, DialogResult.No)
            F.Button_ENVIA_SMS.PerformClick()
        End Using
        ' Only the first sorted row (ALONSO) was sent. The second is marked NO ENVIADO, the
        ' unselected third stays blank, and one SMS is charged.
        Assert.Equal({"611222333" & vbTab & "LorleTor" & vbTab & "Oferta"}, Nuevos(Antes))
        Assert.Equal({"OK", "NO ENVIADO", ""}, F.ListView1.Items.Cast(Of ListViewItem).Select(Function(R) R.SubItems(2).Text))
        Assert.Equal("29", Saldo())
    End Sub

    <Fact>
    Public Sub Envia_a_propietarios_con_sus_datos()
        ' Padded entries are read as owner numbers 02 and 01. After sorting, BENITEZ (02) is row
        ' 0.
        Preparar("Envio_SMS_Propietarios", "Confirma=SI;Saldo=30;Bienvenida=SI;Paquete=;Pagado=NO", "PROPIETARIO", {"      02", "      01"})
        Dim F = Arrancar(2)
        Assert.Equal("Numero de Propietarios en la Lista : 2     /     Numero de Propietarios con MOVIL en la Lista : 2", F.Label5.Text)
        Dim Antes = Hay()
        F.TextBox_DE.Text = "LorleTor"
        F.TextBox_Mensaje_SMS.Text = "Sr. /*/Nombre y Apellido_______________________/, /*/Direccion______________________/ < FECHA >"
        F.ListView1.Items(0).Selected = True
        F.Button_ENVIA_SMS.PerformClick()
        ' Each token is replaced by that owner's name or address, and "< FECHA >" by today's short
        ' date.
        Assert.Equal({"633444555" & vbTab & "LorleTor" & vbTab & "Sr. BENITEZ MORA, ROSA, C/ Mayor 1 " & Now.ToShortDateString}, Nuevos(Antes))
        Assert.Equal("OK", F.ListView1.Items(0).SubItems(2).Text)
        ' The box keeps the template, so the tokens are filled in for each recipient only.
        Assert.Equal("Sr. /*/Nombre y Apellido_______________________/, /*/Direccion______________________/ < FECHA >", F.TextBox_Mensaje_SMS.Text)

        ' Without tokens: plain text to the owner's mobile.
        F.ListView1.Items(0).Selected = False
        F.ListView1.Items(1).Selected = True
        F.TextBox_Mensaje_SMS.Text = "Aviso"
        F.Button_ENVIA_SMS.PerformClick()
        ' The second new line of the gateway file is the plain text sent to ZAPATA's mobile.
        Assert.Equal("622333444" & vbTab & "LorleTor" & vbTab & "Aviso", Nuevos(Antes)(1))
    End Sub

    <Fact>
    Public Sub Sin_SMS_abre_la_compra_de_paquete_que_solo_se_hace_pagada()
        Preparar("Envio_SMS_Paquete", "Confirma=SI;Saldo=0;Bienvenida=SI;Paquete=;Pagado=NO")
        Dim F = Arrancar()
        Dim Antes = Hay()
        F.TextBox_DE.Text = "LorleTor"
        F.TextBox_AL.Text = "600111222"
        F.TextBox_Mensaje_SMS.Text = "Hola"
        F.Button_ENVIA_SMS.PerformClick()
        ' With a zero balance and Confirma=SI nothing is sent, and the package form is opened
        ' without blocking.
        Assert.Equal("NO TIENE  SMS", Trim(F.Label_Resultado.Text))
        Assert.Empty(Nuevos(Antes))
        Dim P = Envio_de_SMS_LorleTor.My.MyProject.Forms.Alta_Paquetes_SMS
        Assert.True(P.Visible)
        ' The captions come from Dar_Precios' eight 5-character fields, "  300   18 1000   55...",
        ' split back into SMS and price pairs.
        Assert.Equal({"300 SMS   18 Euros", "1000 SMS   55 Euros", "3000 SMS   150 Euros", "10000 SMS   450 Euros"}, {P.RadioButton1.Text, P.RadioButton2.Text, P.RadioButton3.Text, P.RadioButton4.Text})

        P.RadioButton2.Checked = True
        Using D As New Dialogos
            ' The 1000 package is refused because the account is not paid (NO PAGADO), so the
            ' failure message is shown.
            P.Button1.PerformClick()
            Assert.Equal({"No se ha podido adquirir un nuevo paquete de SMS"}, D.Mensajes)
        End Using
        ' Pagado=SI lets Compra_Paquete_SMS add the package; Dispose writes the account back as
        ' unpaid.
        File.WriteAllText(Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".txt"), "Confirma=SI" & vbLf & "Saldo=0" & vbLf & "Bienvenida=SI" & vbLf & "Paquete=" & vbLf & "Pagado=SI")
        Using D As New Dialogos
            P.Button1.PerformClick()
            Assert.Equal({"Se ha procedido a adquirir un nuevo paquete de SMS"}, D.Mensajes)
        End Using
        Assert.True(P.IsDisposed)
        ' 0 + 1000 = 1000. A successful purchase closes the form and refreshes both balance
        ' labels.
        Assert.Equal("SMS Disponibles 1000", F.Label_SMS_Disponibles.Text)
        Assert.Equal("1000", F.Label_SMS_tenemos.Text)
    End Sub

    <Fact>
    Public Sub Sin_SMS_repite_la_compra_sin_confirmacion_solo_pagada()
        ' Confirma=NO with a last package of 300 makes the send buy that package again
        ' (Repite_Compra_Paquete_SMS) without opening the package form.
        Preparar("Envio_SMS_Repite", "Confirma=NO;Saldo=0;Bienvenida=SI;Paquete=300;Pagado=NO")
        Dim F = Arrancar()
        F.TextBox_DE.Text = "LorleTor"
        F.TextBox_AL.Text = "600111222"
        F.TextBox_Mensaje_SMS.Text = "Hola"
        Using D As New Dialogos
            F.Button_ENVIA_SMS.PerformClick()
            Assert.Equal({"No se ha podido adquirir un nuevo paquete de SMS"}, D.Mensajes)
        End Using
        File.WriteAllText(Path.Combine(Datos_Stubs, "SMS_Cuenta_" & CLIENTE & ".txt"), "Confirma=NO" & vbLf & "Saldo=0" & vbLf & "Bienvenida=SI" & vbLf & "Paquete=300" & vbLf & "Pagado=SI")
        Using D As New Dialogos
            F.Button_ENVIA_SMS.PerformClick()
            Assert.Equal({"Se ha procedido a adquirir un nuevo paquete de SMS"}, D.Mensajes)
        End Using
        ' 0 + 300 = 300 once the account is paid.
        Assert.Equal("SMS Disponibles 300", F.Label_SMS_Disponibles.Text)
        Assert.False(Application.OpenForms.OfType(Of Alta_Paquetes_SMS).Any())
    End Sub

    <Fact>
    Public Sub Modelos_de_SMS_crear_elegir_editar_y_borrar()
        Preparar("Envio_SMS_Modelos", Nothing)
        Dim F = Arrancar()
        F.Button1.PerformClick()
        Dim E = Application.OpenForms.OfType(Of Editor_SMS).Single()
        Using D As New Dialogos
            ' Saving without a title is refused with a message, and the editor stays open.
            E.Button2.PerformClick()
            Assert.Equal({"Para poder guardar un mensaje es necesario ponerle un título"}, D.Mensajes)
        End Using
        E.TextBox1.Text = "Cita"
        E.TextBox_DE.Text = "LorleTor"
        E.TextBox_Mensaje_SMS.Text = "Hola "
        ' The caret is after "Hola ", so the chosen field's token is inserted there.
        E.TextBox_Mensaje_SMS.SelectionStart = 5
        E.ListView1.Items.Cast(Of ListViewItem).First(Function(R) R.Text.StartsWith("Nombre y Apellido")).Selected = True
        E.Button1.PerformClick()
        ' This save creates the template Cita in the customer's _D file, closes the editor, and
        ' reloads the list.
        E.Button2.PerformClick()
        Assert.True(E.IsDisposed)
        Assert.Equal({"Cita"}, F.ListView2.Items.Cast(Of ListViewItem).Select(Function(R) R.Text))

        F.ListView2.Items(0).Selected = True
        ' Clicking the entry loads the template's sender and text into the main form.
        Llamar(F, "ListView2_Click")
        Assert.Equal("LorleTor", F.TextBox_DE.Text)
        Assert.Equal("Hola /*/Nombre y Apellido_______________________/", F.TextBox_Mensaje_SMS.Text)

        ' Editing opens the chosen template. Saving under the same name replaces it, so the list
        ' keeps one entry.
        F.Button2.PerformClick()
        E = Application.OpenForms.OfType(Of Editor_SMS).Single()
        Assert.Equal("Cita", E.TextBox1.Text)
        E.TextBox_Mensaje_SMS.Text = "Adios"
        E.Button2.PerformClick()
        F.ListView2.Items(0).Selected = True
        Llamar(F, "ListView2_Click")
        Assert.Equal("Adios", F.TextBox_Mensaje_SMS.Text)

        F.ListView2.Items(0).Selected = True
        Using D As New Dialogos(DialogResult.Yes)
            ' The question shows the name in capitals. With Yes the template is deleted, the list
            ' goes back to one empty row, and the message box is cleared.
            F.Button3.PerformClick()
            Assert.Equal({"¿Realmente desea borrar el modelo de mensaje <CITA>?"}, D.Mensajes)
        End Using
        Assert.Equal({""}, F.ListView2.Items.Cast(Of ListViewItem).Select(Function(R) R.Text))
        Assert.Equal("", F.TextBox_Mensaje_SMS.Text)
    End Sub

    ' Without a licence (blank order number), or with a key not the order's, no template is kept.
    <Fact>
    Public Sub Modelos_de_SMS_sin_licencia_o_con_otra_clave_se_rechazan()
        Preparar("Envio_SMS_Modelos_Rechazo", Nothing)
        Dim F = Arrancar()
        ' Two cases: a blank order number with its own key, and this order with the key of
        ' 00000102.
        For Each C In New Dictionary(Of String, String) From {{"", Funciones_Globales.Clave_OJO("")}, {CLIENTE, Funciones_Globales.Clave_OJO("00000102")}}
            Dim Modelos = Path.Combine(Datos_Stubs, "SMS_Modelos_" & C.Key & "_D.xml")
            File.Delete(Modelos)
            Variables_Globales.PEDIDO_NUMERO = C.Key
            Variables_Globales.CLAVE_PEDIDO = C.Value
            F.Button1.PerformClick()
            Dim E = Application.OpenForms.OfType(Of Editor_SMS).Single()
            E.TextBox1.Text = "Cita"
            Using D As New Dialogos
                E.Button2.PerformClick()
                ' The service refuses before reading or saving, so the editor stays open and no
                ' XML file appears.
                Assert.StartsWith("No se ha podido guardar el modelo de SMS: ", D.Mensajes.Single())
            End Using
            Assert.False(E.IsDisposed)
            ' The refused editor must be closed here, or the next pass's Single() would find two
            ' editors.
            E.Close()
            Assert.False(File.Exists(Modelos))
            Assert.DoesNotContain("Cita", F.ListView2.Items.Cast(Of ListViewItem).Select(Function(R) R.Text))
        Next
    End Sub

    <Fact>
    Public Sub Paquetes_contratados_abre_el_portal_oculto()
        Preparar("Envio_SMS_Portal", Nothing)
        Dim F = Arrancar()
        F.Button15.PerformClick()
        Dim W = Envio_de_SMS_LorleTor.My.MyProject.Forms.Editor_Web
        Assert.True(W.Visible)
        Assert.False(W.WebBrowser1.Visible)
        Assert.Equal(New Size(853, 660), W.Size)
        ' Es_Pagina_Del_Portal is private and reached by reflection. The three addresses show it
        ' accepts https on the portal host and refuses plain http or another host.
        Dim Portal = Function(Direccion As String) CBool(W.GetType().GetMethod("Es_Pagina_Del_Portal", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(W, {New Uri(Direccion)}))
        Assert.True(Portal("https://www.sms-portal.example/SMS_Control/Lista.aspx"))
        Assert.False(Portal("http://www.sms-portal.example/SMS_Control/Acceso_Cliente.aspx"))
        Assert.False(Portal("https://otro.example/SMS_Control/Acceso_Cliente.aspx"))
    End Sub

    <Fact>
    Public Sub Version_y_botones_de_prueba_ocultos()
        Preparar("Envio_SMS_Pruebas", Nothing)
        ' The hidden buttons work on the account of customer 00000007, so it starts absent.
        File.Delete(Path.Combine(Datos_Stubs, "SMS_Cuenta_00000007.txt"))
        Dim F = Arrancar()
        Using D As New Dialogos
            Llamar(F, "PictureBox2_Click")
            Assert.Equal({"Versión : 1.0.0.0" & Chr(13) & Chr(13) & "Requiere Euro Agent Titanium, Versión: 8.466 o superior"}, D.Mensajes)
        End Using
        Dim Respuestas As New List(Of String)
        For Each B In {"Button9", "Button5", "Button9", "Button7", "Button6", "Button8", "Button10"}
            F.TextBox2.Text = "1"
            F.TextBox3.Text = "600111222"
            Llamar(F, B & "_Click")
            Respuestas.Add(F.TextBox1.Text)
        Next
        ' The first check finds no account and the second, after the registration, finds it. The
        ' purchase is refused because a new account is unpaid.
        Assert.Equal({"NO EXISTE", "OK", "EXISTE", "0", "NO PAGADO", "0", "OK"}, Respuestas)
    End Sub

End Class
